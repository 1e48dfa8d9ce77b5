Imports System.Reflection
Imports System.Windows.Forms
Imports DorleVo
Imports QualaVelParameters
Imports Xunit

' QualaVelParameters (037): the vehicle parameters window opened as its main-menu row
' opens it (VehicleParameters.displayVehicleParameters, modal), its ribbon buttons opening the
' maintenance screens as MDI children, each screen's work done against the DMS server stand-in.
<Collection("DmsServer")>
Public Class QualaVelParametersTests
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
        NavigatorMainWindowTests.LogInStaff7()
    End Sub

    ''' <summary>The Vehicles row of the main menu, run as a click on it runs it.</summary>
    Private Shared Sub OpenFromMenu()
        Using menu = New DmsObjects.MainMenuBuilder(New DmsObjects.User()).Build()
            Dim item = menu.Elements.First(Function(g) g.Text = "Vehicles").Elements.First(Function(i) i.Text = "Vehicle Parameters")
            Assert.True(item.Enabled)
            Dim row = CType(item.Tag, (Group As String, Caption As String, DllFile As String, ClassName As String, Method As String, Privilege As String, Licence As String))
            CallByName(Activator.CreateInstance(GetType(VehicleParameters).Assembly.GetType(row.ClassName, True)), row.Method, CallType.Method)
        End Using
    End Sub

    ''' <summary>
    ''' Opens the parameters window, clicks the ribbon button, then steps through the child screen
    ''' it opened with work(child, n) (True when the step is done); closes the window when work
    ''' returns Nothing.
    ''' </summary>
    Private Shared Function Run(button As String, work As Func(Of Form, Integer, Boolean?), dialog As Func(Of Form, Integer, Boolean)) As List(Of String)
        Dim messages As New List(Of String), steps = 0
        Dim stepOf = Function(f As Form, n As Integer) As Boolean
                         If TypeOf f Is frmVehicleParams Then
                             If n = 0 Then CType(DmsPurchaseOrderTests.Member(f, button), DevExpress.XtraBars.BarItem).PerformClick() : Return True
                             Dim child = f.MdiChildren.FirstOrDefault()
                             Dim done = If(child Is Nothing, Nothing, work(child, steps))
                             If done Is Nothing Then
                                 CType(DmsPurchaseOrderTests.Member(f, "btnClose"), DevExpress.XtraBars.BarItem).PerformClick()
                             ElseIf done Then
                                 steps += 1
                             End If
                             Return True
                         End If
                         Return dialog(f, n)
                     End Function
        Using driver = DmsPurchaseOrderTests.Drive(stepOf, messages)
            OpenFromMenu()
        End Using
        Return messages
    End Function

    Private Shared Function Stored(file As String, id As String) As String
        Dim dms As New clsDmsData
        dms.createrecord("r", file, id, clsDmsData.ReadAction.ReadRecord)
        Return dms.record("r").StringVal
    End Function

    Private Shared Sub Write(file As String, id As String, value As String)
        Dim dms As New clsDmsData
        dms.createrecord("r", file, id, clsDmsData.ReadAction.ReadRecord)
        dms.record("r").StringVal = value
        dms.WriteRecord("r")
    End Sub

    Private Shared Sub Invoke(f As Object, method As String, ParamArray args As Object())
        f.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, args)
    End Sub

    Private Shared Sub Click(f As Control, name As String)
        DmsPurchaseOrderTests.Child(Of Control)(f, name).GetType().GetMethod("PerformClick").Invoke(DmsPurchaseOrderTests.Child(Of Control)(f, name), Nothing)
    End Sub

    ''' <summary>Sets value vmc of attributes 1.. of a record on the form (as its bound controls would), then clicks the button.</summary>
    Private Shared Function Fill(f As Form, record As String, vmc As Integer, fields As String(), button As String) As Boolean
        For i = 0 To fields.Length - 1
            CType(f, TalvoTia.frmDmsBase).dms.data(record, i + 1, vmc) = fields(i)
        Next
        Click(f, button)
        Return True
    End Function

    <Fact>
    Public Sub MaintainsTheRoadTaxTable()
        Write("MODEL.DATA", "RFL.PRICES", "BAND AýBAND Bþ1000ý2000þ12ý12")
        Run("btnRfl", Function(rfl, n) As Boolean?
                          Select Case n
                              Case 0 : Invoke(rfl, "tblRfl_RowClick", 1) : Click(rfl, "btnDelete")
                              Case 1 : Click(rfl, "btnClose")
                          End Select
                          Return True
                      End Function, Function(f, n) True)
        Assert.Equal("BAND Bþ2000þ12", Stored("MODEL.DATA", "RFL.PRICES"))
    End Sub

    <Fact>
    Public Sub MaintainsFinanceCompaniesAndRates()
        Write("PARAMETERS", "SALES.FINANCE.COMPANIES.1", "Alpha FinýBeta FinþAB1ýCD2þC1ýC2")
        Using answers = _server.Answering(New Dictionary(Of String, String))
            Run("btnFinanceCo", Function(fc, n) As Boolean?
                                    Select Case n
                                        Case 0 : Invoke(fc, "DmsTable1_RowClick", 2) : Click(fc, "btnRates")
                                        Case 1 : Invoke(fc, "DmsTable1_RowClick", 1) : Click(fc, "btnDelete")
                                        Case Else : Return Nothing
                                    End Select
                                    Return True
                                End Function, Function(rates, n) Fill(rates, "Finance", 0, {"6.9"}, "btnUpdate"))
            Assert.Contains(New KeyValuePair(Of String, String)("WIN.VEHICLES.PARAMETERS.UPDATE.FINCO", "Beta FinþCD2þC2" & New String("þ"c, 13) & "1"), answers.Calls)
        End Using
        Assert.Equal("6.9", Stored("PARAMETERS", "FINANCE.C2"))
    End Sub

    <Fact>
    Public Sub AddsADealerFittedOption()
        Write("MODEL.DATA", "DEALER.OPTION.TABLES", "StandardýAccessories")
        Write("MODEL.DATA", "D.OPTS.TABLE.2", "Mats")
        Run("btnAccessories", Function(opts, n) As Boolean?
                                  If n > 0 Then Return Nothing
                                  Invoke(opts, "tablePage_RowClick", 2) : Click(opts, "btnAddAccessory")
                                  Return True
                              End Function, Function(opt, n) Fill(opt, "Option", 2, {"Tow bar", "250"}, "btnUpdate"))
        Assert.Equal("MatsýTow barþý250þþý1", Stored("MODEL.DATA", "D.OPTS.TABLE.2"))
    End Sub

    <Fact>
    Public Sub AddsAnEnquiryUserDefinedField()
        Run("btnEnquiryManager", Function(enq, n) As Boolean?
                                     Select Case n
                                         Case 0
                                             CType(DmsPurchaseOrderTests.Member(enq, "TabControl1"), DorleVo.NavTabControl).SelectedTabPage = CType(DmsPurchaseOrderTests.Member(enq, "tabUserDefined"), DevExpress.XtraTab.XtraTabPage)
                                             Click(enq, "btnAddUserDefined")
                                         Case 1 : Click(enq, "btnSaveUserDefined")
                                         Case Else : Return Nothing
                                     End Select
                                     Return True
                                 End Function, Function(udf, n) Fill(udf, "Data", 0, {"Trade In", "S", "Part Ex"}, "btnOk"))
        Assert.Equal("Trade InþSþþ1þPart Ex", Stored("PARAMETERS", "WIN.ENQUIRY.MANAGER.USER.DEFINED"))
    End Sub

    <Fact>
    Public Sub SavingAModelKeepsItsField15AndDefaultsField17()
        Write("VEHICLE.MODELS", "M1", "FordþFocusþZetecþ1600þPetrolþManualþHatchþ2020þþþþþþþQ")
        Run("btnPriceList", Function(prices, n) As Boolean?
                                Select Case n
                                    Case 0 : Invoke(prices, "updateModel", "M1")
                                    Case 1 : Invoke(prices.MdiParent.MdiChildren.OfType(Of frmModelCode).First(), "btnSave_Click", Nothing, EventArgs.Empty)
                                    Case Else : Return Nothing
                                End Select
                                Return True
                            End Function, Function(f, n) True)
        Dim fields = Stored("VEHICLE.MODELS", "M1").Split("þ"c)
        Assert.Equal({"Ford", "Q", "1"}, {fields(0), fields(14), fields(16)})
    End Sub

    <Fact>
    Public Sub EditsTheCreditProtectionRowThatWasSelected()
        Write("PARAMETERS", "SALES.FINANCE.COMPANIES.1", "Alpha FinýGamma FinþAB1ýGH3þC1ýC3")
        Write("PARAMETERS", "FINANCE.C3", "6.9þþþþþþþþþCPI OneýCPI Twoþ5ý6")
        Run("btnFinanceCo", Function(fc, n) As Boolean?
                                If n > 0 Then Return Nothing
                                Invoke(fc, "DmsTable1_RowClick", 2) : Click(fc, "btnRates")
                                Return True
                            End Function, Function(f, n)
                                              If TypeOf f Is frmEditCPI Then
                                                  CType(f, TalvoTia.frmDmsBase).dms.data("Finance", 11, DmsPurchaseOrderTests.Child(Of DmsTextBox)(f, "txtRate").Vmc) = "7.5"
                                                  Click(f, "btnOk")
                                              ElseIf n = 0 Then
                                                  Invoke(f, "DmsReport1_RowSelected", 0)
                                              Else
                                                  Click(f, "btnUpdate")
                                              End If
                                              Return True
                                          End Function)
        Assert.Equal("6.9þþþþþþþþþCPI OneýCPI Twoþ7.5ý6", Stored("PARAMETERS", "FINANCE.C3"))
    End Sub

    <Fact>
    Public Sub NewRoadTaxRowGoesAfterTheLastRow()
        Write("MODEL.DATA", "RFL.PRICES", "AýBýCýDýEýFýGþ10ý20ý30ý40ý50ý60ý70þ12ý12ý12ý12ý12ý12ý12")
        Run("btnRfl", Function(rfl, n) As Boolean?
                          Select Case n
                              Case 0 : Click(rfl, "btnNew")
                              Case 1 : Click(rfl, "btnClose")
                          End Select
                          Return True
                      End Function, Function(f, n) True)
        Assert.Equal("AýBýCýDýEýFýGý8þ10ý20ý30ý40ý50ý60ý70þ12ý12ý12ý12ý12ý12ý12", Stored("MODEL.DATA", "RFL.PRICES"))
    End Sub

    <Fact>
    Public Sub DeletingADealerOptionTakesItsVatInclusivePriceWithIt()
        Write("MODEL.DATA", "DEALER.OPTION.TABLES", "StandardýAccessories")
        Write("MODEL.DATA", "D.OPTS.TABLE.2", "MatsýTow barþþþ1ý1" & New String("þ"c, 13) & "60ý300")
        Run("btnAccessories", Function(opts, n) As Boolean?
                                  If n > 0 Then Return Nothing
                                  Invoke(opts, "tablePage_RowClick", 2) : Invoke(opts, "tableOptions_RowSelected", 1)
                                  Return True
                              End Function, Function(opt, n)
                                                Click(opt, "btnDelete")
                                                Return True
                                            End Function)
        Assert.Equal("Tow barþþþ1" & New String("þ"c, 13) & "300", Stored("MODEL.DATA", "D.OPTS.TABLE.2"))
    End Sub

    <Fact>
    Public Sub ARetailPriceReplacesTheVatInclusiveOne()
        Write("MODEL.DATA", "DEALER.OPTION.TABLES", "StandardýAccessories")
        Write("MODEL.DATA", "D.OPTS.TABLE.2", "Matsþþþ1" & New String("þ"c, 13) & "300")
        Run("btnAccessories", Function(opts, n) As Boolean?
                                  If n > 0 Then Return Nothing
                                  Invoke(opts, "tablePage_RowClick", 2) : Invoke(opts, "tableOptions_RowSelected", 1)
                                  Return True
                              End Function, Function(opt, n)
                                                DmsPurchaseOrderTests.Child(Of DmsTextBox)(opt, "DmsTextBox3").Text = "250"
                                                Click(opt, "btnUpdate")
                                                Return True
                                            End Function)
        Assert.Equal("Matsþ250þþ1" & New String("þ"c, 13), Stored("MODEL.DATA", "D.OPTS.TABLE.2"))
    End Sub
End Class
