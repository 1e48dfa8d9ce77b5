' Edits the eBay listing settings for one stock number and saves them back. On load,
' GetSavedParams asks WIN.GET.EBAY.DATA for the saved "ebay" record and copies its type, make and
' model (fields 201 to 203) into the "data" record that drives the three cascading lookups.
' RefreshType then picks the tab page and _Type from the chosen vehicle type. The lookup and
' custom-text handlers clear dependent values so a make or model from one type or make does not
' carry over. Save copies "data" back into "ebay" and sends it to WIN.SET.EBAY.DATA and
' Ebay.SaveAd. Every handler writes its exceptions to diagnostics and does not rethrow them.
Partial Public Class frmEbaySetup
    Inherits TalvoTia.frmDmsBase

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Load and Save both read _StockNumber, so this constructor is the one that links the form to
    ''' a stock record.
    ''' </summary>
    Public Sub New(ByVal StockNumber As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _StockNumber = StockNumber

    End Sub

    Private Sub frmEbaySetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Saved values must be loaded before ValidatePopulated runs so that it sees them.
            Call GetSavedParams(_StockNumber)
            Call ValidatePopulated()
            ' With the tab headers hidden, the user cannot change the page directly; only
            ' RefreshType changes it.
            tabControl1.ShowTabHeader = DevExpress.Utils.DefaultBoolean.False
            Call dms.PleaseWaitClear()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Ebay.frmEbaySetup_Load Error :" & ex.Message)
        End Try
    End Sub

    Private Sub GetSavedParams(stockNumber As String)
        Try
            ' The "ttmp" record only carries the stock number in field 1 as the argument to the
            ' server program; the reply becomes the "ebay" record.
            Call dms.CreateRecordOnly("ttmp")
            Call dms.set_data("ttmp", 1, 0, 0, stockNumber)
            Call dms.CreateRecordOnly("ebay")
            Call dms.set_record("ebay", dms.CallProg("WIN.GET.EBAY.DATA", dms.get_record("ttmp")))
            ' The makes list depends on the saved type, e.g. type "2" gives "EBAY.MAKES.2.1". It
            ' is set before the make is written into "data" so the lookup can hold that value.
            DmsLookup2.LookupItemName = "EBAY.MAKES." & dms.get_data("ebay", 201, 0, 0) & ".1"
            Call dms.RefreshControls()
            ' A models list can be built only when a make was saved, e.g. type "2" and make "X"
            ' give "EBAY.MODELS.2.1.X". Without a make, the lookup has no list.
            If dms.get_data("ebay", 202, 0, 0) <> "" Then
                DmsLookup3.LookupItemName = "EBAY.MODELS." & dms.get_data("ebay", 201, 0, 0) & ".1." & dms.get_data("ebay", 202, 0, 0)
            Else
                DmsLookup3.LookupItemName = Nothing
            End If
            Call dms.RefreshControls()
            Call dms.set_data("data", 1, 0, 0, dms.get_data("ebay", 201, 0, 0))
            Call dms.RefreshControls()
            Call dms.set_data("data", 2, 0, 0, dms.get_data("ebay", 202, 0, 0))
            Call dms.RefreshControls()
            ' When the saved type is "4", the model is cleared rather than restored.
            If dms.get_data("ebay", 201, 0, 0) <> "4" Then
                Call dms.set_data("data", 3, 0, 0, dms.get_data("ebay", 203, 0, 0))
                Call dms.RefreshControls()
            Else
                Call dms.set_data("data", 3, 0, 0, Nothing)
                Call dms.RefreshControls()
            End If
            RefreshType()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Ebay.frmEbaySetup_GetSavedParams Error :" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Maps the type lookup's display text to a tab page and _Type from 1 to 4. Empty or unknown
    ''' text falls back to the Car page with _Type 1.
    ''' </summary>
    Private Sub RefreshType()
        Try
            Select Case DmsLookup1.SelectedItem
                Case "Car"
                    tabControl1.SelectedTabPageIndex = 0
                    _Type = 1
                Case "Commercial"
                    tabControl1.SelectedTabPageIndex = 1
                    _Type = 2
                Case "Motorcycle"
                    tabControl1.SelectedTabPageIndex = 2
                    _Type = 3
                Case "Motorhome"
                    tabControl1.SelectedTabPageIndex = 3
                    _Type = 4
                Case Else
                    tabControl1.SelectedTabPageIndex = 0
                    _Type = 1
            End Select
            Call dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Ebay.frmEbaySetup_RefreshType Error :" & ex.Message)
        End Try
    End Sub


    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        Try
            ' A new type makes every make and model stale. This clears the typed custom values,
            ' points the makes list at the new type, and empties the make and model so they are
            ' chosen again.
            Call SetCustomMakesAndModelsToNull()
            DmsLookup2.LookupItemName = "EBAY.MAKES." & dms.get_data("data", 1, 0, 0) & ".1"
            Call dms.set_data("data", 2, 0, 0, Nothing)
            Call dms.set_data("data", 3, 0, 0, Nothing)
            Call dms.RefreshControls()
            RefreshType()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Ebay.frmEbaySetup_DmsLookup1_DmsChanged Error :" & ex.Message)
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            ' The type is checked first, and then CheckManditoryFieldsOk decides, per type,
            ' whether saving goes ahead.
            If dms.get_data("data", 1, 0, 0) = "" Then
                Call ValidationMsg("Please select a Vehicle Type")
            End If

            If Not CheckManditoryFieldsOk(dms.get_data("data", 1, 0, 0)) Then Exit Sub

            ' The lookup choices in "data" fields 1 to 3 go back into "ebay" fields 201 to 203,
            ' the same fields GetSavedParams reads on the next load.
            Call dms.set_data("ebay", 201, 0, 0, dms.get_data("data", 1, 0, 0))
            Call dms.set_data("ebay", 202, 0, 0, dms.get_data("data", 2, 0, 0))
            Call dms.set_data("ebay", 203, 0, 0, dms.get_data("data", 3, 0, 0))
            Call dms.CreateRecordOnly("okk")
            ' Field 6 carries the stock number, so the server program knows which record to
            ' update.
            Call dms.set_data("ebay", 6, 0, 0, _StockNumber)
            Call dms.set_record("okk", dms.CallProg("WIN.SET.EBAY.DATA", dms.get_record("ebay")))

            Dim EbayUI As New Ebay
            Dim SuccessfulBool As Boolean
            SuccessfulBool = EbayUI.SaveAd(dms.get_record("ebay"))

            ' The form stays open when SaveAd reports failure, so the user's entries are kept.
            If Not SuccessfulBool Then Exit Sub

            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.Ebay.frmEbaySetup_btnSave_Click Error :" & ex.Message)
        End Try
    End Sub


    Private Sub btnCarFeatures_Click(sender As Object, e As EventArgs) Handles btnCarFeatures.Click
        Try
            ' Ebay.Features gets the category name and the current features value and returns the
            ' value that is stored back. Each tab keeps its features in its own field: 43 for car,
            ' 75 for commercial, 118 for motorcycle, 151 for motorhome.
            Call dms.set_data("ebay", 43, 0, 0, Ebay.Features("car", dms.get_data("ebay", 43, 0, 0)))
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Ebay.frmEbaySetup_btnCarFeatures_Click Error :" & ex.Message)
        End Try
    End Sub


    Private Sub btnCommercialFeatures_Click(sender As Object, e As EventArgs) Handles btnCommercialFeatures.Click
        Try
            Call dms.set_data("ebay", 75, 0, 0, Ebay.Features("commercial", dms.get_data("ebay", 75, 0, 0)))
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Ebay.frmEbaySetup_btnComercialFeatures_Click Error :" & ex.Message)
        End Try
    End Sub

    Private Sub btnMotorcycleFeatures_Click(sender As Object, e As EventArgs) Handles btnMotorcycleFeatures.Click
        Try
            Call dms.set_data("ebay", 118, 0, 0, Ebay.Features("motorcycle", dms.get_data("ebay", 118, 0, 0)))
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Ebay.frmEbaySetup_btnMotorcycleFeatures_Click Error :" & ex.Message)
        End Try
    End Sub

    Private Sub btnMotorhomeFeatures_Click(sender As Object, e As EventArgs) Handles btnMotorhomeFeatures.Click
        Try
            Call dms.set_data("ebay", 151, 0, 0, Ebay.Features("motorhome", dms.get_data("ebay", 151, 0, 0)))
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Ebay.frmEbaySetup_btnMotorhomeFeatures_Click Error :" & ex.Message)
        End Try
    End Sub


    Private Sub btnUpdateMakeModel_Click_1(sender As Object, e As EventArgs) Handles btnUpdateMakeModel.Click
        Try
            ' After the download, the lookups are reset to the type list and the first type's
            ' makes, and all three choices are emptied, so none of them points at old list data.
            Call dms.PleaseWait("Downloading latest Makes and Models from Ebay")
            Call Ebay.GetMakeModel()
            ' Assigning a different name first means the following assignment is a real change of
            ' LookupItemName, even when the name was already "EBAY.TYPES".
            DmsLookup1.LookupItemName = "CRAP.CRAP"
            DmsLookup1.LookupItemName = "EBAY.TYPES"
            DmsLookup2.LookupItemName = "CRAP.CRAP"
            DmsLookup2.LookupItemName = "EBAY.MAKES.1.1"
            DmsLookup3.LookupItemName = ""
            Call dms.set_data("data", 1, 0, 0, "")
            Call dms.set_data("data", 2, 0, 0, "")
            Call dms.set_data("data", 3, 0, 0, "")
            Call dms.RefreshControls()
            Call dms.PleaseWaitClear()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Ebay.frmEbaySetup_btnUpdateMakeModel_Click1 Error :" & ex.Message)
        End Try
    End Sub

    Private Sub DmsLookup2_DmsChanged() Handles DmsLookup2.DmsChanged
        Try
            ' The models list is rebuilt from the current type and make in "data". The old model
            ' and the typed custom values are then cleared because they belong to the previous
            ' make.
            DmsLookup3.LookupItemName = "EBAY.MODELS." & dms.get_data("data", 1, 0, 0) & ".1." & dms.get_data("data", 2, 0, 0)
            Call dms.set_data("data", 3, 0, 0, Nothing)
            Call SetCustomMakesAndModelsToNull()
            Call dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Ebay.frmEbaySetup_DmsLookup2_DmsChanged Error :" & ex.Message)
        End Try
    End Sub

    Private Sub DmsLookup3_DmsChanged() Handles DmsLookup3.DmsChanged
        Try
            ' Picking a model from the list drops only the typed custom models, not the custom
            ' makes.
            Call SetCustomModelsToNull()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Ebay.frmEbaySetup_DmsLookup3_DmsChanged Error :" & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Fields 19/20, 53/54, 97/98 and 131/132 are the custom make and model text fields used on
    ''' each tab. This helper has no Try block, so its errors reach the calling handler's catch.
    ''' </summary>
    Private Sub SetCustomMakesAndModelsToNull()
        Call dms.set_data("ebay", 19, 0, 0, "")
        Call dms.set_data("ebay", 20, 0, 0, "")
        Call dms.set_data("ebay", 53, 0, 0, "")
        Call dms.set_data("ebay", 54, 0, 0, "")
        Call dms.set_data("ebay", 97, 0, 0, "")
        Call dms.set_data("ebay", 98, 0, 0, "")
        Call dms.set_data("ebay", 131, 0, 0, "")
        Call dms.set_data("ebay", 132, 0, 0, "")
        Call dms.RefreshControls()
    End Sub

    ''' <summary>
    ''' Clears only the second field of each custom pair, leaving the custom makes in place.
    ''' </summary>
    Private Sub SetCustomModelsToNull()
        Call dms.set_data("ebay", 20, 0, 0, "")
        Call dms.set_data("ebay", 54, 0, 0, "")
        Call dms.set_data("ebay", 98, 0, 0, "")
        Call dms.set_data("ebay", 132, 0, 0, "")
        Call dms.RefreshControls()
    End Sub

    ''' <summary>
    ''' A typed custom make replaces the lookup make, so the lookup make and model are emptied. An
    ''' empty entry leaves them untouched.
    ''' </summary>
    Private Sub DmsTextBox6_DmsUpdated() Handles DmsTextBox6.DmsUpdated
        If dms.get_data("ebay", 19, 0, 0) <> "" Then
            Call dms.set_data("data", 2, 0, 0, Nothing)
            Call dms.set_data("data", 3, 0, 0, Nothing)
            Call dms.RefreshControls()
        End If
    End Sub

    ''' <summary>
    ''' A typed custom model replaces only the lookup model. The lookup make is kept.
    ''' </summary>
    Private Sub DmsTextBox7_DmsUpdated() Handles DmsTextBox7.DmsUpdated
        If dms.get_data("ebay", 20, 0, 0) <> "" Then
            Call dms.set_data("data", 3, 0, 0, Nothing)
            Call dms.RefreshControls()
        End If
    End Sub

    Private Sub DmsTextBox49_DmsUpdated() Handles DmsTextBox49.DmsUpdated
        If dms.get_data("ebay", 53, 0, 0) <> "" Then
            Call dms.set_data("data", 2, 0, 0, Nothing)
            Call dms.set_data("data", 3, 0, 0, Nothing)
            Call dms.RefreshControls()
        End If
    End Sub

    Private Sub DmsTextBox48_DmsUpdated() Handles DmsTextBox48.DmsUpdated
        If dms.get_data("ebay", 54, 0, 0) <> "" Then
            Call dms.set_data("data", 3, 0, 0, Nothing)
            Call dms.RefreshControls()
        End If
    End Sub

    Private Sub DmsTextBox76_DmsUpdated() Handles DmsTextBox76.DmsUpdated
        If dms.get_data("ebay", 97, 0, 0) <> "" Then
            Call dms.set_data("data", 2, 0, 0, Nothing)
            Call dms.set_data("data", 3, 0, 0, Nothing)
            Call dms.RefreshControls()
        End If
    End Sub

    Private Sub DmsTextBox75_DmsUpdated() Handles DmsTextBox75.DmsUpdated
        If dms.get_data("ebay", 98, 0, 0) <> "" Then
            Call dms.set_data("data", 3, 0, 0, Nothing)
            Call dms.RefreshControls()
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other make fields, a value in field 131 clears only the model choice.
    ''' </summary>
    Private Sub DmsTextBox94_DmsUpdated() Handles DmsTextBox94.DmsUpdated
        If dms.get_data("ebay", 131, 0, 0) <> "" Then
            Call dms.set_data("data", 3, 0, 0, Nothing)
            Call dms.RefreshControls()
        End If
    End Sub

    ''' <summary>
    ''' A value in field 132 clears both the lookup make and the model.
    ''' </summary>
    Private Sub DmsTextBox93_DmsUpdated() Handles DmsTextBox93.DmsUpdated
        If dms.get_data("ebay", 132, 0, 0) <> "" Or
            dms.get_data("ebay", 132, 0, 0) <> "" Then
            Call dms.set_data("data", 2, 0, 0, Nothing)
            Call dms.set_data("data", 3, 0, 0, Nothing)
            Call dms.RefreshControls()
        End If
    End Sub

    ''' <summary>
    ''' Shows the message box with a fixed title. Callers decide whether to stop afterwards.
    ''' </summary>
    Private Sub ValidationMsg(ByVal message As String)
        Call DorleVo.clsDmsData.DmsMsgbox(message, MsgBoxStyle.Exclamation, "Ebay Validation Error")
    End Sub


End Class
