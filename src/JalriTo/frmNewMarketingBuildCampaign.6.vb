' Builds the selection criteria for a marketing mailshot campaign by showing small input sub-forms
' inside panelSelection and copying what the user enters into the shared Dms.data store under the
' Mailshot key. Each selection has two steps. An opener method creates a lookup, checkbox, text,
' numeric, date or multi-field input form, embeds it in the panel and subscribes to its Add event.
' The matching _Event handler then reads the entered values, writes them to fixed field positions,
' disposes the form and empties the panel. The Generic_* openers take their target positions as
' arguments and keep them in class fields until their handler runs, so each of those handlers
' depends on its opener having been called first.
Imports TalvoTia
Imports DorleVo

Partial Public Class frmNewMarketingBuildCampaign
    Inherits TalvoTia.frmDmsBase

#Region "Instance_Variables"

#End Region 'Instance_Variables

#Region "Menu Selection"

#Region "Transactions Menu"

#Region "Last Sales"

#Region "Get Vehicle Sales order for Last Sales"

    ''' <summary>
    ''' Handles the Add event of a lookup form for the last-sales order type and stores its first
    ''' value at Mailshot field 17, value 34, position 4. Unlike the profile handlers there is no
    ''' blank check, so an empty selection still overwrites that position.
    ''' </summary>
    Private Sub Transactions_LastSalesOrderType_Event(frm As frmNewMarketingBuildLookupForm)

        Try
            dms.data("Mailshot", 17, 34, 4) = frm(1)
            ' Dispose and Clear run only after the write succeeds; if the assignment throws, both
            ' are skipped and the sub-form stays in the panel.
            frm.Dispose()
            panelSelection.Controls.Clear()

        Catch ex As Exception
            ' Only the exception message is logged, and the panel is left as it was when the error
            ' happened.
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Transactions_LastSalesOrderType_Event" & " - Error: " & ex.Message)
        End Try

    End Sub

#End Region 'Get Vehicle Sales order for Last Sales

#End Region 'Last Sales

#Region "Service Appointment"

    ''' <summary>
    ''' Shows a form with two date boxes for a next-service-appointment range; confirming it runs
    ''' Transactions_NextServiceAppointment_Event.
    ''' </summary>
    Private Sub Transactions_NextServiceAppointment()

        Try

            Dim frm As New JalriTo.frmNewMarketingBuildInputDataForm
            With frm
                .Label_1 = "Next Service Appointment from"
                ' The DataType settings choose what each box accepts, so both bounds of this range
                ' are entered as dates.
                .DataType_1 = DmsTextBox.DataType.dmsDate
                .Label_2 = "Next Service Appointment To"
                .DataType_2 = DmsTextBox.DataType.dmsDate
            End With

            ' A form cannot be added to another control's Controls collection while it is still
            ' top-level, so this must come before the Add below.
            frm.TopLevel = False
            ' Clearing first keeps a single selection sub-form in the panel at a time; a form
            ' removed this way is not disposed here.
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = System.Windows.Forms.DockStyle.Fill

            ' Exceptions raised while the handler runs are caught by the handler's own Try block,
            ' not by this one.
            AddHandler frm.Add, AddressOf Transactions_NextServiceAppointment_Event
            frm.Show()


        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Transactions_NextServiceAppointment" & " - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Copies the from and to dates to values 37 and 38 of field 17, both at position 1. A blank
    ''' box is skipped, so entering only a from date updates value 37 and keeps whatever value 38
    ''' held before.
    ''' </summary>
    Private Sub Transactions_NextServiceAppointment_Event(frm As frmNewMarketingBuildInputDataForm)

        Try


            If frm(1) <> "" Then Dms.data("Mailshot", 17, 37, 1) = frm(1)
            If frm(2) <> "" Then Dms.data("Mailshot", 17, 38, 1) = frm(2)

            frm.Dispose()
            panelSelection.Controls.Clear()

        Catch ex As Exception

            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Transactions_NextServiceAppointment_Event" & " - Error: " & ex.Message)

        End Try

    End Sub

#End Region 'Service Appointment

#End Region 'Transactions

#Region "Profiles Menu"

#Region "Sales Profiles"

#Region "Sales Category"

    ''' <summary>
    ''' Opens a lookup form on list item S1 for the sales category; the choice is handled by
    ''' Profiles_Sales_Category_Event.
    ''' </summary>
    Private Sub Profiles_Sales_Category()

        Try

            Dim frm As New JalriTo.frmNewMarketingBuildLookupForm
            With frm
                .Label_1 = "Sales Category"
                .LookupItemName = "S1"
            End With

            frm.TopLevel = False
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = System.Windows.Forms.DockStyle.Fill

            AddHandler frm.Add, AddressOf Profiles_Sales_Category_Event
            frm.Show()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_Category" & " - Error: " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Stores the chosen category in field 4, value 1, at the -1 position, and writes "=" at the
    ''' same value and position of field 34. The marital status, hobby and sport handlers pair
    ''' fields 4 and 34 the same way, each with its own value number. Nothing is written when no
    ''' item was chosen.
    ''' </summary>
    Private Sub Profiles_Sales_Category_Event(frm As JalriTo.frmNewMarketingBuildLookupForm)

        Try

            If frm(1) <> "" Then
                Dms.data("Mailshot", 4, 1, -1) = frm(1)
                Dms.data("MailShot", 34, 1, -1) = "="
            End If

            frm.Dispose()
            panelSelection.Controls.Clear()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_Category_Event" & " - Error: " & ex.Message)

        End Try

    End Sub

#End Region ' Sales Category

#Region "Sales Order No"

    ''' <summary>
    ''' Shows a single checkbox form asking whether a sales order number is required; confirming it
    ''' runs Profiles_Sales_OrderNo_Event.
    ''' </summary>
    Private Sub Profiles_Sales_OrderNo()

        Try

            Dim frm As New JalriTo.frmNewMarketingBuildCheckBoxForm
            frm.Label_1 = "Sales Order No Required?"

            frm.TopLevel = False
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = System.Windows.Forms.DockStyle.Fill

            AddHandler frm.Add, AddressOf Profiles_Sales_OrderNo_Event
            frm.Show()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_OrderNo" & " - Error: " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Writes the checkbox form's txt to field 4, value 2, at position 0, the same position
    ''' Generic_Boolean_Event uses, while lookup values go to -1. An empty txt leaves the stored
    ''' answer as it was.
    ''' </summary>
    Private Sub Profiles_Sales_OrderNo_Event(frm As JalriTo.frmNewMarketingBuildCheckBoxForm)

        Try

            If frm.txt <> "" Then
                dms.data("Mailshot", 4, 2, 0) = frm.txt
            End If

            frm.Dispose()
            panelSelection.Controls.Clear()


        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_OrderNo_Event" & " - Error: " & ex.Message)

        End Try

    End Sub

#End Region ' Sales Order Number

#Region "Turnover"

    ''' <summary>
    ''' Three-box form: a money range plus a four-digit calendar year, each box limited by its
    ''' DataType setting.
    ''' </summary>
    Private Sub Profiles_Sales_Turnover()

        Try

            Dim frm As New JalriTo.frmNewMarketingBuildInputDataForm

            With frm
                .Label_1 = "Turnover From"
                .DataType_1 = DmsTextBox.DataType.dmsMoney
                .Label_2 = "Turnover To"
                .DataType_2 = DmsTextBox.DataType.dmsMoney
                .Label_3 = "Year to report on (4 digit)"
                .DataType_3 = DmsTextBox.DataType.dmsCalendarYear
            End With

            frm.TopLevel = False
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = System.Windows.Forms.DockStyle.Fill

            AddHandler frm.Add, AddressOf Profiles_Sales_Turnover_Event
            frm.Show()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_Turnover" & " - Error: " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Each box maps to its own position of field 4, value 3: 1 for from, 2 for to and 3 for the
    ''' year. For example, a from of 1000 and a to of 5000 with the year left blank writes positions
    ''' 1 and 2 and leaves position 3 untouched.
    ''' </summary>
    Private Sub Profiles_Sales_Turnover_Event(frm As JalriTo.frmNewMarketingBuildInputDataForm)

        Try
            If frm(1) <> "" Then Dms.data("Mailshot", 4, 3, 1) = frm(1)
            If frm(2) <> "" Then Dms.data("Mailshot", 4, 3, 2) = frm(2)
            If frm(3) <> "" Then Dms.data("Mailshot", 4, 3, 3) = frm(3)

            frm.Dispose()
            panelSelection.Controls.Clear()


        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_Turnover_Event" & " - Error: " & ex.Message)

        End Try

    End Sub

#End Region 'Turnover

#Region "Marital Status"

    ''' <summary>
    ''' Lookup on list item S5; the choice is handled by Profiles_Sales_MaritalStatus_Event.
    ''' </summary>
    Private Sub Profiles_Sales_MaritalStatus()

        Try

            Dim frm As New JalriTo.frmNewMarketingBuildLookupForm
            With frm
                .Label_1 = "Marital Status"
                .LookupItemName = "S5"
            End With

            frm.TopLevel = False
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = System.Windows.Forms.DockStyle.Fill

            AddHandler frm.Add, AddressOf Profiles_Sales_MaritalStatus_Event
            frm.Show()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_MaritalStatus" & " - Error: " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as the category handler, but on value 4 of fields 4 and 34.
    ''' </summary>
    Private Sub Profiles_Sales_MaritalStatus_Event(frm As JalriTo.frmNewMarketingBuildLookupForm)

        Try

            If frm(1) <> "" Then
                Dms.data("Mailshot", 4, 4, -1) = frm(1)
                Dms.data("MailShot", 34, 4, -1) = "="
            End If

            frm.Dispose()
            panelSelection.Controls.Clear()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_MaritalStatus_Event" & " - Error: " & ex.Message)

        End Try

    End Sub

#End Region 'Marital Status

#Region "Hobbies"

    ''' <summary>
    ''' Lookup on list item S9; the choice is handled by Profiles_Sales_Hobbies_Event.
    ''' </summary>
    Private Sub Profiles_Sales_Hobbies()

        Try

            Dim frm As New JalriTo.frmNewMarketingBuildLookupForm
            With frm
                .Label_1 = "Hobby"
                .LookupItemName = "S9"
            End With

            frm.TopLevel = False
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = System.Windows.Forms.DockStyle.Fill

            AddHandler frm.Add, AddressOf Profiles_Sales_Hobbies_Event
            frm.Show()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_Hobbies" & " - Error: " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as the category handler, but on value 6 of fields 4 and 34.
    ''' </summary>
    Private Sub Profiles_Sales_Hobbies_Event(frm As JalriTo.frmNewMarketingBuildLookupForm)

        Try

            If frm(1) <> "" Then
                Dms.data("Mailshot", 4, 6, -1) = frm(1)
                Dms.data("MailShot", 34, 6, -1) = "="
            End If

            frm.Dispose()
            panelSelection.Controls.Clear()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_Hobbies_Event" & " - Error: " & ex.Message)

        End Try

    End Sub

#End Region 'Hobbies

#Region "Sports"

    ''' <summary>
    ''' Lookup on list item S10; the choice is handled by Profiles_Sales_Sports_Event.
    ''' </summary>
    Private Sub Profiles_Sales_Sports()

        Try

            Dim frm As New JalriTo.frmNewMarketingBuildLookupForm
            With frm
                .Label_1 = "Sport"
                .LookupItemName = "S10"
            End With

            frm.TopLevel = False
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = System.Windows.Forms.DockStyle.Fill

            AddHandler frm.Add, AddressOf Profiles_Sales_Sports_Event
            frm.Show()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_Sports" & " - Error: " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as the category handler, but on value 7 of fields 4 and 34.
    ''' </summary>
    Private Sub Profiles_Sales_Sports_Event(frm As JalriTo.frmNewMarketingBuildLookupForm)

        Try

            If frm(1) <> "" Then
                Dms.data("Mailshot", 4, 7, -1) = frm(1)
                Dms.data("MailShot", 34, 7, -1) = "="
            End If

            frm.Dispose()
            panelSelection.Controls.Clear()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_Sports_Event" & " - Error: " & ex.Message)

        End Try

    End Sub

#End Region 'Sports

#Region "Generic Lookup"

    ''' <summary>
    ''' Parameterised form of the fixed lookup openers above. Amc and vmc pick the field and value
    ''' that receive the choice, AmcForEquality picks the field for the "=" marker, and
    ''' LookupItemFileName is PROFILE.TABLES when omitted. The Add event passes only the form, so
    ''' the three numbers are kept in the _Generic_Lookup_* fields; a later call overwrites them,
    ''' and Generic_Lookup_Event always uses the positions from the most recent call.
    ''' </summary>
    Private Sub Generic_Lookup(Label As String, LookupItemName As String, Amc As Integer, vmc As Integer, AmcForEquality As Integer, Optional ByVal LookupItemFileName As String = "PROFILE.TABLES")

        Try

            Diagnostics("Begin Generic_Lookup: " & Label & "." & LookupItemName)

            _Generic_Lookup_Amc = Amc
            _Generic_Lookup_AmcForEquality = AmcForEquality
            _Generic_Lookup_Vmc = vmc

            Diagnostics("Initialising lookup form: ~\JalriTo\Marketing\Campaigns\(SelectionSubForms)\frmMarketingBuildLookupForm")

            Dim frm As New JalriTo.frmNewMarketingBuildLookupForm
            With frm
                .Label_1 = Label
                ' Only this opener sets LookupFileName; the fixed profile openers leave the form's
                ' own setting.
                .LookupFileName = LookupItemFileName
                .LookupItemName = LookupItemName
            End With

            frm.TopLevel = False
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = System.Windows.Forms.DockStyle.Fill

            AddHandler frm.Add, AddressOf Generic_Lookup_Event
            frm.Show()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Generic_Lookup" & " - Error: " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' With Amc 4, vmc 6 and AmcForEquality 34, this writes the same positions as
    ''' Profiles_Sales_Hobbies_Event. Passing 0 for AmcForEquality skips the "=" marker and stores
    ''' only the value.
    ''' </summary>
    Private Sub Generic_Lookup_Event(frm As JalriTo.frmNewMarketingBuildLookupForm)

        Try

            If frm(1) <> "" Then
                Dms.data("Mailshot", _Generic_Lookup_Amc, _Generic_Lookup_Vmc, -1) = frm(1)

                If _Generic_Lookup_AmcForEquality <> 0 Then
                    Dms.data("MailShot", _Generic_Lookup_AmcForEquality, _Generic_Lookup_Vmc, -1) = "="
                End If

            End If

            frm.Dispose()
            panelSelection.Controls.Clear()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Generic_Lookup_Event" & " - Error: " & ex.Message)

        End Try

    End Sub

#End Region 'Generic Lookup

#Region "Generic Boolean"

    ''' <summary>
    ''' Checkbox counterpart of Generic_Lookup; it stores its positions in the _Generic_Boolean_*
    ''' fields for Generic_Boolean_Event to read.
    ''' </summary>
    Private Sub Generic_Boolean(Label As String, Amc As Integer, vmc As Integer, AmcForEquality As Integer)

        Try

            _Generic_Boolean_Amc = Amc
            _Generic_Boolean_AmcForEquality = AmcForEquality
            _Generic_Boolean_Vmc = vmc

            Dim frm As New JalriTo.frmNewMarketingBuildCheckBoxForm
            frm.Label_1 = Label

            frm.TopLevel = False
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = System.Windows.Forms.DockStyle.Fill

            AddHandler frm.Add, AddressOf Generic_Boolean_Event
            frm.Show()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Generic_Boolean" & " - Error: " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Writes txt at position 0, as Profiles_Sales_OrderNo_Event does. With Amc 4, vmc 2 and
    ''' AmcForEquality 0, it writes exactly what that handler writes; a non-zero AmcForEquality also
    ''' sets "=" at position 0 of that field.
    ''' </summary>
    Private Sub Generic_Boolean_Event(frm As JalriTo.frmNewMarketingBuildCheckBoxForm)

        Try

            If frm.txt <> "" Then
                dms.data("Mailshot", _Generic_Boolean_Amc, _Generic_Boolean_Vmc, 0) = frm.txt
                If _Generic_Boolean_AmcForEquality <> 0 Then
                    dms.data("MailShot", _Generic_Boolean_AmcForEquality, _Generic_Boolean_Vmc, 0) = "="
                End If

            End If

            frm.Dispose()
            panelSelection.Controls.Clear()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Generic_Boolean_Event" & " - Error: " & ex.Message)

        End Try

    End Sub

#End Region 'Generic Boolean

#Region "Generic Text"

    ''' <summary>
    ''' Free-text opener; its positions are kept in the _Generic_Text_* fields until
    ''' Generic_Text_Event runs.
    ''' </summary>
    Private Sub Generic_Text(Label As String, Amc As Integer, vmc As Integer, AmcForEquality As Integer)

        Try

            _Generic_Text_Amc = Amc
            _Generic_Text_AmcForEquality = AmcForEquality
            _Generic_Text_Vmc = vmc

            Dim frm As New JalriTo.frmNewMarketingBuildTextForm

            With frm
                .Label_1 = Label
            End With

            frm.TopLevel = False
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = System.Windows.Forms.DockStyle.Fill

            AddHandler frm.Add, AddressOf Generic_Text_Event
            frm.Show()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Generic_Text" & " - Error: " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' The marker written to the equality field is the form's SelectionType rather than a fixed
    ''' "=", so its content comes from the text form. Blank text writes nothing, and an
    ''' AmcForEquality of 0 skips the marker.
    ''' </summary>
    Private Sub Generic_Text_Event(frm As JalriTo.frmNewMarketingBuildTextForm)

        Try

            If frm.txt <> "" Then
                Dms.data("Mailshot", _Generic_Text_Amc, _Generic_Text_Vmc, -1) = frm.txt
                If _Generic_Text_AmcForEquality <> 0 Then
                    Dms.data("MailShot", _Generic_Text_AmcForEquality, _Generic_Text_Vmc, -1) = frm.SelectionType
                End If
            End If

            frm.Dispose()
            panelSelection.Controls.Clear()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Generic_Text_Event" & " - Error: " & ex.Message)

        End Try

    End Sub

#End Region 'Generic Text

#Region "Generic Numeric"

    ''' <summary>
    ''' Numeric-range opener; its positions are kept in the _Generic_Numeric_* fields until
    ''' Generic_Numeric_Event runs.
    ''' </summary>
    Private Sub Generic_Numeric(Label As String, Amc As Integer, vmc As Integer, AmcForEquality As Integer)

        Try

            _Generic_Numeric_Amc = Amc
            _Generic_Numeric_AmcForEquality = AmcForEquality
            _Generic_Numeric_Vmc = vmc

            Dim frm As New JalriTo.frmNewMarketingBuildNumericForm
            With frm
                .Label = Label
            End With

            frm.TopLevel = False
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = System.Windows.Forms.DockStyle.Fill

            AddHandler frm.Add, AddressOf Generic_Numeric_Event
            frm.Show()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Generic_Numeric" & " - Error: " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Stores NumericFrom at position 1 and NumericTo at position 2 of the chosen field and value,
    ''' then "N" at position 1 of the equality field. There is no blank check and no test of
    ''' AmcForEquality against 0, so all three writes happen on every confirm.
    ''' </summary>
    Private Sub Generic_Numeric_Event(frm As JalriTo.frmNewMarketingBuildNumericForm)


        Try

            Dms.data("Mailshot", _Generic_Numeric_Amc, _Generic_Numeric_Vmc, 1) = frm.NumericFrom
            Dms.data("Mailshot", _Generic_Numeric_Amc, _Generic_Numeric_Vmc, 2) = frm.NumericTo
            Dms.data("MailShot", _Generic_Numeric_AmcForEquality, _Generic_Numeric_Vmc, 1) = "N"

            frm.Dispose()
            panelSelection.Controls.Clear()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Generic_Numeric_Event" & " - Error: " & ex.Message)

        End Try

    End Sub

#End Region 'Generic Numeric

#Region "Generic Date"

    ''' <summary>
    ''' Date-range opener; its positions are kept in the _Generic_Date_* fields until
    ''' Generic_Date_Event runs.
    ''' </summary>
    Private Sub Generic_Date(Label As String, Amc As Integer, vmc As Integer, AmcForEquality As Integer)

        Try

            _Generic_Date_Amc = Amc
            _Generic_Date_AmcForEquality = AmcForEquality
            _Generic_Date_Vmc = vmc

            Dim frm As New JalriTo.frmNewMarketingBuildDateForm
            With frm
                .Label = Label
            End With

            frm.TopLevel = False
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = System.Windows.Forms.DockStyle.Fill

            AddHandler frm.Add, AddressOf Generic_Date_Event
            frm.Show()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Generic_Date" & " - Error: " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Same shape as Generic_Numeric_Event, using DateFrom and DateTo, except that the "D" marker
    ''' goes to position 0 rather than 1. All three writes again happen without any check.
    ''' </summary>
    Private Sub Generic_Date_Event(frm As JalriTo.frmNewMarketingBuildDateForm)

        Try

            Dms.data("Mailshot", _Generic_Date_Amc, _Generic_Date_Vmc, 1) = frm.DateFrom
            Dms.data("Mailshot", _Generic_Date_Amc, _Generic_Date_Vmc, 2) = frm.DateTo
            Dms.data("MailShot", _Generic_Date_AmcForEquality, _Generic_Date_Vmc, 0) = "D"

            frm.Dispose()
            panelSelection.Controls.Clear()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Generic_Date_Event" & " - Error: " & ex.Message)

        End Try

    End Sub

#End Region 'Generic Date

#Region "Date of Birth"

    ''' <summary>
    ''' Two-date form for a date-of-birth range; confirming it runs
    ''' Profiles_Sales_DateofBirth_Event.
    ''' </summary>
    Private Sub Profiles_Sales_DateofBirth()

        Try

            Dim frm As New JalriTo.frmNewMarketingBuildInputDataForm
            With frm
                .Label_1 = "Date of Birth From"
                .DataType_1 = DmsTextBox.DataType.dmsDate
                .Label_2 = "Date of Birth To"
                .DataType_2 = DmsTextBox.DataType.dmsDate
            End With

            frm.TopLevel = False
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = System.Windows.Forms.DockStyle.Fill

            AddHandler frm.Add, AddressOf Profiles_Sales_DateofBirth_Event
            frm.Show()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_DateofBirth" & " - Error: " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' The range bounds go to positions 1 and 2 of field 4, value 13. A blank bound is skipped,
    ''' leaving any earlier value in place.
    ''' </summary>
    Private Sub Profiles_Sales_DateofBirth_Event(frm As JalriTo.frmNewMarketingBuildInputDataForm)

        Try

            If frm(1) <> "" Then Dms.data("Mailshot", 4, 13, 1) = frm(1)
            If frm(2) <> "" Then Dms.data("Mailshot", 4, 13, 2) = frm(2)

            frm.Dispose()
            panelSelection.Controls.Clear()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Sales_DateofBirth_Event" & " - Error: " & ex.Message)

        End Try

    End Sub

#End Region 'Date of Birth

#End Region 'Sales Profiles

#Region "Workshop Profiles"

#Region "Workshop Order No"

    ''' <summary>
    ''' Opens the same kind of checkbox form as Profiles_Sales_OrderNo and wires its Add event to
    ''' Profiles_Workshop_OrderNo_Event.
    ''' </summary>
    Private Sub Profiles_Workshop_OrderNo()

        Try

            Dim frm As New JalriTo.frmNewMarketingBuildCheckBoxForm
            frm.Label_1 = "Workshop Order No Required?"

            frm.TopLevel = False
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = System.Windows.Forms.DockStyle.Fill

            AddHandler frm.Add, AddressOf Profiles_Workshop_OrderNo_Event
            frm.Show()


        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Workshop_OrderNo" & " - Error: " & ex.Message)

        End Try

    End Sub

#End Region 'Workshop Order Number

#End Region 'Workshop Profiles


#End Region 'Profiles Menu

#End Region 'Menu Selection

#Region "Designer"

#End Region

End Class
