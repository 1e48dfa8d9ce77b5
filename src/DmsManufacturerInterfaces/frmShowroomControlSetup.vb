' Edits, for the user's branch, how each Navigator enquiry type, enquiry source, activity type,
' contact type and lead-marketing value maps to a Peugeot counterpart. On load, the branch number
' keys two dms.CallProg routines. The returned mappings record is split into two parallel lists,
' and FindPeuType searches them to fill the second column of each grid. Selecting a grid row opens
' a modal picker, and a non-empty result replaces that row's second cell. Saving rebuilds both
' parallel lists from every grid in a fixed order and sends them back through another CallProg
' routine.
Imports DorleVo

Public Class frmShowroomControlSetup
    ''' <summary>
    ''' Mapped values; entry n pairs with entry n of _Typs. Both arrays start empty, so FindPeuType
    ''' returns an empty string if called before Load has filled them.
    ''' </summary>
    Dim _Maps() As String = {}
    ''' <summary>
    ''' Names looked up by FindPeuType; position is the only link between a name and its value in
    ''' _Maps.
    ''' </summary>
    Dim _Typs() As String = {}
    Private Sub frmShowroomControlSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Each record is created before the data and record assignments below address it.
            dms.CreateRecordOnly("Peugeot")
            dms.CreateRecordOnly("Data")
            dms.CreateRecordOnly("Maps")
            ' LOADING PEUGEOT SETTINGS IF ANY
            dms.data("Data", 1, 0, 0) = dmsuser.BranchNo
            dms.record("Peugeot") = dms.CallProg("WIN.PSA.SETUP.LOAD", dms.record("Data"))
            dms.record("Maps") = dms.CallProg("WIN.PSA.SETUP.MAPPINGS.LOAD", dms.record("Data"))
            ' Attribute 2 holds mapped values and attribute 1 the names, each split on the value
            ' mark. Savemappings writes the same layout with a trailing mark after every item, so
            ' the last element of each split is empty.
            _Maps = dms.data("Maps", 2, 0, 0).Split(clsDmsData.VM)
            _Typs = dms.data("Maps", 1, 0, 0).Split(clsDmsData.VM)

            ' AND POPULATING FORM
            Populate()


        Catch ex As Exception
            WriteDiagnostics("Error loading Setup form: " + ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' ClearTable runs before the rows are added, so calling this again does not duplicate rows.
    ''' Left-column names must equal the stored names exactly, spelling included (e.g. "Demonstation
    ''' Drive"), because lookup is plain equality and a renamed row loses its saved mapping.
    ''' </summary>
    Private Sub Populate()
        Try
            With tbl_EnqType
                .ColHeaderDesc(1) = "Navigator Enquiry Type"
                .ColHeaderDesc(2) = "Peugeot Equivalent"
                .ClearTable()
                .AddRow({"Walk In", FindPeuType("Walk In")}, False, False)
                .AddRow({"Telephone", FindPeuType("Telephone")}, False, False)
                .AddRow({"Email", FindPeuType("Email")}, False, False)
                .AddRow({"Website", FindPeuType("Website")}, False, False)
                .AddRow({"JaltaVio Website", FindPeuType("JaltaVio Website")}, False, False)
                .AddRow({"Finance Lead", FindPeuType("Finance Lead")}, False, False)
                .AddRow({"Inventory", FindPeuType("Inventory")}, False, False)
                .AddRow({"Fax", FindPeuType("Fax")}, False, False)
            End With

            With tbl_EnqSource
                .ColHeaderDesc(1) = "Navigator Enquiry Source"
                .ColHeaderDesc(2) = "Peugeot Equivalent"
                .ClearTable()
                .AddRow({"Internet", FindPeuType("Internet")}, False, False)
                .AddRow({"Mail Shot", FindPeuType("Mail Shot")}, False, False)
                .AddRow({"Local Advert", FindPeuType("Local Advert")}, False, False)
                .AddRow({"National Advert", FindPeuType("National Advert")}, False, False)
                .AddRow({"Radio Advert", FindPeuType("Radio Advert")}, False, False)
                .AddRow({"Billboard", FindPeuType("Billboard")}, False, False)
                .AddRow({"Leaflet", FindPeuType("Leaflet")}, False, False)
            End With


            ' Mystery Shop is a single pair shown in a combo box rather than a grid; Savemappings
            ' writes it back from Text under the same fixed name.
            cbLostSaleType.SelectedText = FindPeuType("Mystery Shop")

            With tbl_ActType
                .ColHeaderDesc(1) = "Navigator Activity Type"
                .ColHeaderDesc(2) = "Peugeot Equivalent"
                .ClearTable()
                .AddRow({"Cold Call", FindPeuType("Cold Call")}, False, False)
                .AddRow({"Enquiry - New Vehicle", FindPeuType("Enquiry - New Vehicle")}, False, False)
                .AddRow({"Enquiry - Used Vehicle", FindPeuType("Enquiry - Used Vehicle")}, False, False)
                .AddRow({"Follow Up", FindPeuType("Follow Up")}, False, False)
                .AddRow({"Note", FindPeuType("Note")}, False, False)
                .AddRow({"Appointment", FindPeuType("Appointment")}, False, False)
                .AddRow({"Product Presentation Given", FindPeuType("Product Presentation Given")}, False, False)
                .AddRow({"Demonstation Drive", FindPeuType("Demonstation Drive")}, False, False)
                .AddRow({"PX Appraisal", FindPeuType("PX Appraisal")}, False, False)
                .AddRow({"Offer Made", FindPeuType("Offer Made")}, False, False)
                .AddRow({"Finance Offer Made", FindPeuType("Finance Offer Made")}, False, False)
                .AddRow({"Order Taken", FindPeuType("Order Taken")}, False, False)
                .AddRow({"Finance Sold", FindPeuType("Finance Sold")}, False, False)
                .AddRow({"Vehicle Delivered", FindPeuType("Vehicle Delivered")}, False, False)
                .AddRow({"Lost Sale", FindPeuType("Lost Sale")}, False, False)
            End With

            With tbl_ContactType
                .ColHeaderDesc(1) = "Navigator Contact Type"
                .ColHeaderDesc(2) = "Peugeot Equivalent"
                .ClearTable()
                .AddRow({"EmailOut", FindPeuType("EmailOut")}, False, False)
                .AddRow({"Letter", FindPeuType("Letter")}, False, False)
                .AddRow({"SMS", FindPeuType("SMS")}, False, False)
                .AddRow({"TelephoneOut", FindPeuType("TelephoneOut")}, False, False)
                .AddRow({"Visit", FindPeuType("Visit")}, False, False)
            End With

            ' The headers here are swapped relative to the other grids, but saving still puts
            ' column 1 in attribute 1 and column 2 in attribute 2. The Peugeot value in column 1
            ' is therefore the lookup key.
            With tbl_LeadMarketing
                .ColHeaderDesc(1) = "Peugeot Lead Marketing"
                .ColHeaderDesc(2) = "Navigator Equivalent"
                .ClearTable()
                .AddRow({"JAF", FindPeuType("JAF")}, False, False)
                .AddRow({"NASUWT", FindPeuType("NASUWT")}, False, False)
                .AddRow({"Passport Renewal", FindPeuType("Passport Renewal")}, False, False)
                .AddRow({"Other", FindPeuType("Other")}, False, False)
                .AddRow({"Unspecified", FindPeuType("Unspecified")}, False, False)
            End With


        Catch ex As Exception
            WriteDiagnostics("Error loading Setup form: " + ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Linear, case-sensitive scan in which the first equal name wins. Example: with _Typs {"Walk
    ''' In","Email",""} and _Maps {"A","B",""}, "Email" matches on the second pass with i = 2 and
    ''' returns _Maps(1) = "B". A name that is not found returns an empty string.
    ''' </summary>
    Public Function FindPeuType(ByVal navType As String) As String
        Try
            Dim prop As String = String.Empty
            Dim i As Integer = 0
            For Each tmptyp As String In _Typs
                ' If _Maps is shorter than _Typs, the index error is swallowed and the scan goes
                ' on. That name then yields an empty string unless it also appears later in the
                ' list.
                Try
                    ' i is incremented before the comparison, so i - 1 is the zero-based index of
                    ' the current element.
                    i = i + 1
                    If tmptyp = navType Then
                        Return _Maps(i - 1)
                    End If

                Catch
                End Try
            Next
            Return prop
        Catch ex As Exception
            ' The error text itself is returned, so it ends up as the cell value.
            Return "Error loading Setup form: " + ex.Message
        End Try
    End Function
    Private Sub btn_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Save.Click
        Try
            Savemappings()
        Catch ex As Exception
            WriteDiagnostics("Error loading Setup form: " + ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Builds two value-mark-delimited lists in record tmp: names in attribute 1, mapped values in
    ''' attribute 2, in grid order. Positions must stay paired because FindPeuType matches by index
    ''' on reload.
    ''' </summary>
    Private Sub Savemappings()
        If Not dms.RecordExists("tmp") Then
            dms.CreateRecordOnly("tmp")
        End If
        ' Both attributes are cleared because tmp may survive from an earlier save, and appending
        ' to it would duplicate every pair.
        dms.data("tmp", 1, 0, 0) = ""
        dms.data("tmp", 2, 0, 0) = ""
        Try
            With tbl_EnqType
                ' Rows are 1-based. Each pass appends name and value with a trailing mark, even
                ' when the value is empty, so the indexes stay aligned. Example: rows "Walk
                ' In"/"X" and "Telephone"/"" give attribute 1 as Walk In VM Telephone VM, and
                ' attribute 2 as X VM VM.
                For f As Integer = 1 To .RowCount
                    With dms
                        .data("tmp", 1, 0, 0) = .data("tmp", 1, 0, 0) & tbl_EnqType.data(f, 1, 1) & clsDmsData.VM
                        .data("tmp", 2, 0, 0) = .data("tmp", 2, 0, 0) & tbl_EnqType.data(f, 2, 1) & clsDmsData.VM
                    End With
                Next
            End With

            With tbl_EnqSource
                For f As Integer = 1 To .RowCount
                    With dms
                        .data("tmp", 1, 0, 0) = .data("tmp", 1, 0, 0) & tbl_EnqSource.data(f, 1, 1) & clsDmsData.VM
                        .data("tmp", 2, 0, 0) = .data("tmp", 2, 0, 0) & tbl_EnqSource.data(f, 2, 1) & clsDmsData.VM
                    End With
                Next
            End With

            With cbLostSaleType
                With dms
                    ' The fixed name here must match the one Populate looks up for the combo box.
                    .data("tmp", 1, 0, 0) = .data("tmp", 1, 0, 0) & "Mystery Shop" & clsDmsData.VM
                    .data("tmp", 2, 0, 0) = .data("tmp", 2, 0, 0) & cbLostSaleType.Text & clsDmsData.VM
                End With
            End With

            With tbl_ActType
                For f As Integer = 1 To .RowCount
                    With dms
                        .data("tmp", 1, 0, 0) = .data("tmp", 1, 0, 0) & tbl_ActType.data(f, 1, 1) & clsDmsData.VM
                        .data("tmp", 2, 0, 0) = .data("tmp", 2, 0, 0) & tbl_ActType.data(f, 2, 1) & clsDmsData.VM
                    End With
                Next
            End With
            With tbl_ContactType
                For f As Integer = 1 To .RowCount
                    With dms
                        .data("tmp", 1, 0, 0) = .data("tmp", 1, 0, 0) & tbl_ContactType.data(f, 1, 1) & clsDmsData.VM
                        .data("tmp", 2, 0, 0) = .data("tmp", 2, 0, 0) & tbl_ContactType.data(f, 2, 1) & clsDmsData.VM
                    End With
                Next
            End With
            With tbl_LeadMarketing
                For f As Integer = 1 To .RowCount
                    With dms
                        .data("tmp", 1, 0, 0) = .data("tmp", 1, 0, 0) & tbl_LeadMarketing.data(f, 1, 1) & clsDmsData.VM
                        .data("tmp", 2, 0, 0) = .data("tmp", 2, 0, 0) & tbl_LeadMarketing.data(f, 2, 1) & clsDmsData.VM
                    End With
                Next
            End With

            ' Both assembled lists are shown to the user before the save call is made.
            MessageBox.Show(dms.data("tmp", 1, 0, 0).ToString)
            MessageBox.Show(dms.data("tmp", 2, 0, 0).ToString)

            ' The record returned by the save routine replaces tmp.
            dms.record("tmp") = dms.CallProg("WIN.PSA.SETUP.MAPPINGS.SAVE", dms.record("tmp"))
        Catch ex As Exception
            WriteDiagnostics("Error saving Peugeot mapping: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the picker seeded with the row's name. Only a non-empty result overwrites column 2, so
    ''' closing without a choice keeps the current mapping, and nothing is saved until btn_Save is
    ''' clicked.
    ''' </summary>
    Private Sub tbl_EnqType_RowSelected(ByVal RowNo As Integer) Handles tbl_EnqType.RowSelected
        Try
            Dim Setform = New frmPeugeotEnqTypeMappings()
            Setform.LeadMethod = tbl_EnqType.data(RowNo, 1, 1)
            Setform.ShowDialog()
            If Setform.EnqType <> "" Then
                tbl_EnqType.data(RowNo, 2, 1) = Setform.EnqType
            End If
            Try
                ' A failure in Dispose is ignored so that the row update already made still
                ' stands.
                Setform.Dispose()
            Catch
            Finally
                Setform = Nothing
            End Try
        Catch ex As Exception
            WriteDiagnostics("Error editing Mapping values: " + ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as the enquiry-type handler, using the lead-marketing picker and its SubSource
    ''' result.
    ''' </summary>
    Private Sub tbl_LeadMarketing_RowSelected(ByVal RowNo As Integer) Handles tbl_LeadMarketing.RowSelected
        Try
            Dim Setform = New frmPeugeotLeadMarketingMappings()
            Setform.LeadMarketID = tbl_LeadMarketing.data(RowNo, 1, 1)
            Setform.ShowDialog()
            If Setform.SubSource <> "" Then
                tbl_LeadMarketing.data(RowNo, 2, 1) = Setform.SubSource
            End If
            Try
                Setform.Dispose()
            Catch
            Finally
                Setform = Nothing
            End Try
        Catch ex As Exception
            WriteDiagnostics("Error editing Mapping values: " + ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern, seeding ActivityMethod and reading back ContactType.
    ''' </summary>
    Private Sub tbl_ContactType_RowSelected(ByVal RowNo As Integer) Handles tbl_ContactType.RowSelected
        Try
            Dim Setform = New frmPeugeotContactTypeMappings()
            Setform.ActivityMethod = tbl_ContactType.data(RowNo, 1, 1)
            Setform.ShowDialog()
            If Setform.ContactType <> "" Then
                tbl_ContactType.data(RowNo, 2, 1) = Setform.ContactType
            End If
            Try
                Setform.Dispose()
            Catch
            Finally
                Setform = Nothing
            End Try
        Catch ex As Exception
            WriteDiagnostics("Error editing Mapping values: " + ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern, seeding PActType and reading back NActType.
    ''' </summary>
    Private Sub tbl_ActType_RowSelected(ByVal RowNo As Integer) Handles tbl_ActType.RowSelected
        Try
            Dim Setform = New frmPeugeotActTypeMappings()
            Setform.PActType = tbl_ActType.data(RowNo, 1, 1)
            Setform.ShowDialog()
            If Setform.NActType <> "" Then
                tbl_ActType.data(RowNo, 2, 1) = Setform.NActType
            End If
            Try
                Setform.Dispose()
            Catch
            Finally
                Setform = Nothing
            End Try
        Catch ex As Exception
            WriteDiagnostics("Error editing Mapping values: " + ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern, seeding LeadSource and reading back EnqSource.
    ''' </summary>
    Private Sub tbl_EnqSource_RowSelected(ByVal RowNo As Integer) Handles tbl_EnqSource.RowSelected
        Try
            Dim Setform = New frmPeugeotEnqSourceMappings()
            Setform.LeadSource = tbl_EnqSource.data(RowNo, 1, 1)
            Setform.ShowDialog()
            If Setform.EnqSource <> "" Then
                tbl_EnqSource.data(RowNo, 2, 1) = Setform.EnqSource
            End If
            Try
                Setform.Dispose()
            Catch
            Finally
                Setform = Nothing
            End Try
        Catch ex As Exception
            WriteDiagnostics("Error editing Mapping values: " + ex.Message, Nothing)
        End Try
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedPageChanged

    End Sub
End Class
