' A checklist form shows a fixed list of eBay vehicle features for one vehicle type and turns the
' ticked rows into a single delimited flag string. The caller passes the vehicle type to the
' constructor and may set Features before showing the form. On Load, the type chooses which list
' fills dmstable1, and then the incoming Features string ticks the matching rows. Saving rebuilds
' the string from the ticked rows into Features and closes the form, while Cancel closes it and
' leaves Features as it was. Each position in the string maps to a row's place in the list, so the
' load order of each list is part of the stored format.
Imports TalvoTia
Imports DorleVo

Public Class frmEbayFeatures
    Inherits TalvoTia.frmDmsBase

#Region "  Declarations  "

    ''' <summary>
    ''' Chooses the form title and the feature list in the Load handler; it is only set by the
    ''' one-argument constructor.
    ''' </summary>
    Private _VehicleType As String
    ''' <summary>
    ''' Holds one element per row, in list order, and is read on Load and replaced on Save; a "1"
    ''' element marks a ticked row.
    ''' </summary>
    Private _Features As String

#End Region

#Region "  Methods  "

    ''' <summary>
    ''' Leaves _VehicleType unset, so Load matches no vehicle type, adds no rows and keeps the
    ''' designer's title; a failure in InitializeComponent is passed to WriteDiagnostics rather than
    ''' thrown.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        Try

            InitializeComponent()

        Catch ex As Exception
            MyBase.WriteDiagnostics("QualaVel.Ebay.frmEbayFeatures.New Error :" + ex.Message, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' The Load handler matches VehicleType only against "car", "commercial", "motorcycle" and
    ''' "motorhome"; any other value gives an empty list.
    ''' </summary>
    Public Sub New(ByVal VehicleType As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        _VehicleType = VehicleType

    End Sub

#End Region

#Region "  Properties  "

    ''' <summary>
    ''' Set it before the form loads to pre-tick rows; read it after the form closes to get the
    ''' result, which changes only when Save is clicked.
    ''' </summary>
    Public Property Features() As String
        Get
            Return _Features
        End Get
        Set(ByVal value As String)
            _Features = value
        End Set
    End Property


#End Region

#Region "  Events  "

    ''' <summary>
    ''' The rows must exist before the flags are applied, so the feature list is loaded first and
    ''' the Features string is mapped onto the rows after it.
    ''' </summary>
    Private Sub frmEbayCarFeatures_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim index As Integer
        Dim vec As String

        Try

            ' Blanks the header text of the first two columns before any rows are added.
            dmstable1.ColHeaderDesc(0) = ""
            dmstable1.ColHeaderDesc(1) = ""

            ' Each case sets the title and fills the table; a type that matches no case leaves the
            ' table empty, so the flag loop that follows ticks nothing useful.
            Select Case _VehicleType
                Case "car"
                    Me.Text = "Ebay Car Features"
                    LoadCarFeatures()
                Case "commercial"
                    Me.Text = "Ebay Commercial Features"
                    LoadCommercialFeatures()
                Case "motorcycle"
                    Me.Text = "Ebay Motorcycle Features"
                    LoadMotorcycleFeatures()
                Case "motorhome"
                    Me.Text = "Ebay Motorhome Features"
                    LoadMotorhomeFeatures()
            End Select

            ' Splitting on DorleVo.clsDmsData.VM gives one element per saved row. For example,
            ' "1"+VM+""+VM+"1"+VM splits into "1", "", "1", "", so rows 1 and 3 are ticked; the
            ' trailing empty element that Save's final separator produces ticks nothing. If
            ' Features was never set, the exception is caught below and no rows are ticked.
            Dim myArray() As String = Features.Split(DorleVo.clsDmsData.VM)
            ' Table rows are addressed from 1, matching the 1-to-RowCount loop in the Save
            ' handler, so the first element maps to row 1.
            index = 1

            ' Only an element exactly equal to "1" ticks its row; any other value leaves the row
            ' unticked, and none are unticked here.
            For Each vec In myArray
                If vec = "1" Then
                    dmstable1.RowChecked(index) = True
                End If
                index += 1
            Next


        Catch ex As Exception
            ' Any failure in loading or ticking is passed to WriteDiagnostics and not rethrown, so
            ' the form still opens, with whatever rows were added up to that point.
            MyBase.WriteDiagnostics("QualaVel.Ebay.frmEbayFeatures_Load Error :" + ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Builds the flag string in the same row order that Load reads it, which keeps a
    ''' save-then-reload round trip stable for the same vehicle type.
    ''' </summary>
    Private Sub btnSaveFeatures_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveFeatures.Click

        Dim result As String = String.Empty
        Dim String01 As String
        Dim rows As New Generic.List(Of Integer)
        Dim x As Integer

        Try

            ' Walks the rows 1 through RowCount; with zero rows the loop does not run and Features
            ' becomes an empty string.
            For x = 1 To dmstable1.RowCount
                If dmstable1.RowChecked(x) = True Then
                    rows.Add(x)
                    ' A ticked row writes "1" followed by the separator. For three rows where rows
                    ' 1 and 3 are ticked, the result is "1"+VM+VM+"1"+VM, which has one separator
                    ' per row.
                    result += "1" + DorleVo.clsDmsData.VM
                Else
                    ' An unticked row writes only the separator, so it still keeps its position in
                    ' the string.
                    result += DorleVo.clsDmsData.VM
                End If
            Next

            String01 = String.Empty

            Dim frmsetup As New frmEbaySetup

            ' Features is assigned before Close, so the new value is in place as the form closes
            ' and the caller reads it from the property.
            _Features = result
            ' If an exception occurs earlier in the handler, this line is skipped and the form
            ' stays open with Features unchanged.
            Me.Close()

        Catch ex As Exception
            MyBase.WriteDiagnostics("QualaVel.Ebay.frmEbayFeatures.btnSaveFeatures_Click Error :" + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Adds 41 car feature rows, each as a one-cell row with both AddRow flags False. A row's place
    ''' in this list is its position in the saved Features string, so inserting, removing or
    ''' reordering entries shifts the meaning of strings saved earlier.
    ''' </summary>
    Private Sub LoadCarFeatures()

        Try
            Dim aryTemp1() As String = New String() {"Abs"}
            dmstable1.AddRow(aryTemp1, False, False)
            Dim aryTemp2() As String = New String() {"Airbad Driver"}
            dmstable1.AddRow(aryTemp2, False, False)
            Dim aryTemp3() As String = New String() {"Airbag Passanger"}
            dmstable1.AddRow(aryTemp3, False, False)
            Dim aryTemp4() As String = New String() {"Airbag Side"}
            dmstable1.AddRow(aryTemp4, False, False)
            Dim aryTemp5() As String = New String() {"Air Conditioning"}
            dmstable1.AddRow(aryTemp5, False, False)
            Dim aryTemp6() As String = New String() {"Alarms"}
            dmstable1.AddRow(aryTemp6, False, False)
            Dim aryTemp7() As String = New String() {"Alloy Wheels"}
            dmstable1.AddRow(aryTemp7, False, False)
            Dim aryTemp8() As String = New String() {"Auxiliary Heating"}
            dmstable1.AddRow(aryTemp8, False, False)
            Dim aryTemp9() As String = New String() {"Cassette Player"}
            dmstable1.AddRow(aryTemp9, False, False)
            Dim aryTemp10() As String = New String() {"Catalytic Converter"}
            dmstable1.AddRow(aryTemp10, False, False)
            Dim aryTemp11() As String = New String() {"CD Multichanger"}
            dmstable1.AddRow(aryTemp11, False, False)
            Dim aryTemp12() As String = New String() {"CD Player"}
            dmstable1.AddRow(aryTemp12, False, False)
            Dim aryTemp13() As String = New String() {"Central Locking"}
            dmstable1.AddRow(aryTemp13, False, False)
            Dim aryTemp14() As String = New String() {"Climate Control"}
            dmstable1.AddRow(aryTemp14, False, False)
            Dim aryTemp15() As String = New String() {"Cruise Control"}
            dmstable1.AddRow(aryTemp15, False, False)
            Dim aryTemp16() As String = New String() {"Electric Adjustable Seats"}
            dmstable1.AddRow(aryTemp16, False, False)
            Dim aryTemp17() As String = New String() {"Electric Heated Seats"}
            dmstable1.AddRow(aryTemp17, False, False)
            Dim aryTemp18() As String = New String() {"Electric Windows"}
            dmstable1.AddRow(aryTemp18, False, False)
            Dim aryTemp19() As String = New String() {"Esp"}
            dmstable1.AddRow(aryTemp19, False, False)
            Dim aryTemp20() As String = New String() {"Four Wheel Drive"}
            dmstable1.AddRow(aryTemp20, False, False)
            Dim aryTemp21() As String = New String() {"Full Service History"}
            dmstable1.AddRow(aryTemp21, False, False)
            Dim aryTemp22() As String = New String() {"Immobilizer"}
            dmstable1.AddRow(aryTemp22, False, False)
            Dim aryTemp23() As String = New String() {"Imported Vehicle"}
            dmstable1.AddRow(aryTemp23, False, False)
            Dim aryTemp24() As String = New String() {"Indipendant Vehicle"}
            dmstable1.AddRow(aryTemp24, False, False)
            Dim aryTemp25() As String = New String() {"Leather Seats"}
            dmstable1.AddRow(aryTemp25, False, False)
            Dim aryTemp26() As String = New String() {"Navigation System"}
            dmstable1.AddRow(aryTemp26, False, False)
            Dim aryTemp27() As String = New String() {"Parking Sensors"}
            dmstable1.AddRow(aryTemp27, False, False)
            Dim aryTemp28() As String = New String() {"Particulate Filter"}
            dmstable1.AddRow(aryTemp28, False, False)
            Dim aryTemp29() As String = New String() {"Power Assisted Steering"}
            dmstable1.AddRow(aryTemp29, False, False)
            Dim aryTemp30() As String = New String() {"Premium Sound"}
            dmstable1.AddRow(aryTemp30, False, False)
            Dim aryTemp31() As String = New String() {"Radio"}
            dmstable1.AddRow(aryTemp31, False, False)
            Dim aryTemp32() As String = New String() {"Rear Spoiler"}
            dmstable1.AddRow(aryTemp32, False, False)
            Dim aryTemp33() As String = New String() {"Saftey Belt"}
            dmstable1.AddRow(aryTemp33, False, False)
            Dim aryTemp34() As String = New String() {"Saftey Belts Rear"}
            dmstable1.AddRow(aryTemp34, False, False)
            Dim aryTemp35() As String = New String() {"Sunroof"}
            dmstable1.AddRow(aryTemp35, False, False)
            Dim aryTemp36() As String = New String() {"Taxi"}
            dmstable1.AddRow(aryTemp36, False, False)
            Dim aryTemp37() As String = New String() {"Tilt Steering Wheel"}
            dmstable1.AddRow(aryTemp37, False, False)
            Dim aryTemp38() As String = New String() {"Trailer Coupling"}
            dmstable1.AddRow(aryTemp38, False, False)
            Dim aryTemp39() As String = New String() {"Tuning"}
            dmstable1.AddRow(aryTemp39, False, False)
            Dim aryTemp40() As String = New String() {"V5 Registration Document"}
            dmstable1.AddRow(aryTemp40, False, False)
            Dim aryTemp41() As String = New String() {"Xenon Headlights"}
            dmstable1.AddRow(aryTemp41, False, False)


        Catch ex As Exception
            ' An exception here stops the list part way and logs it; rows added before the failure
            ' stay in the table.
            MyBase.WriteDiagnostics("QualaVel.Ebay.frmEbayFeatures_LoadCarFeatures Error :" + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Adds 38 commercial vehicle feature rows in a fixed order, which defines the positions in the
    ''' Features string for this type; some labels are the same as in the car list but sit at
    ''' different positions.
    ''' </summary>
    Private Sub LoadCommercialFeatures()

        Try
            ' The first commercial row becomes row 1 of the table, so it maps to the first element
            ' of the saved string.
            Dim aryTemp2() As String = New String() {"Beaver Tail"}
            dmstable1.AddRow(aryTemp2, False, False)
            Dim aryTemp3() As String = New String() {"Cranes"}
            dmstable1.AddRow(aryTemp3, False, False)
            Dim aryTemp4() As String = New String() {"Crew Cab"}
            dmstable1.AddRow(aryTemp4, False, False)
            Dim aryTemp5() As String = New String() {"Sleeping Area"}
            dmstable1.AddRow(aryTemp5, False, False)
            Dim aryTemp6() As String = New String() {"Tail Lift"}
            dmstable1.AddRow(aryTemp6, False, False)
            Dim aryTemp7() As String = New String() {"Winch"}
            dmstable1.AddRow(aryTemp7, False, False)
            Dim aryTemp8() As String = New String() {"Four Wheel Drive"}
            dmstable1.AddRow(aryTemp8, False, False)
            Dim aryTemp9() As String = New String() {"Abs"}
            dmstable1.AddRow(aryTemp9, False, False)
            Dim aryTemp10() As String = New String() {"Alarm"}
            dmstable1.AddRow(aryTemp10, False, False)
            Dim aryTemp11() As String = New String() {"Disc Brakes"}
            dmstable1.AddRow(aryTemp11, False, False)
            Dim aryTemp12() As String = New String() {"Airbag Driver"}
            dmstable1.AddRow(aryTemp12, False, False)
            Dim aryTemp13() As String = New String() {"Esp"}
            dmstable1.AddRow(aryTemp13, False, False)
            Dim aryTemp14() As String = New String() {"Immobilizer"}
            dmstable1.AddRow(aryTemp14, False, False)
            Dim aryTemp15() As String = New String() {"Airbag Passenger"}
            dmstable1.AddRow(aryTemp15, False, False)
            Dim aryTemp16() As String = New String() {"Airbag Side"}
            dmstable1.AddRow(aryTemp16, False, False)
            Dim aryTemp17() As String = New String() {"Xenon Headlights"}
            dmstable1.AddRow(aryTemp17, False, False)
            Dim aryTemp18() As String = New String() {"Radio"}
            dmstable1.AddRow(aryTemp18, False, False)
            Dim aryTemp19() As String = New String() {"Cassette Player"}
            dmstable1.AddRow(aryTemp19, False, False)
            Dim aryTemp20() As String = New String() {"CD Multichanger"}
            dmstable1.AddRow(aryTemp20, False, False)
            Dim aryTemp21() As String = New String() {"CD Player"}
            dmstable1.AddRow(aryTemp21, False, False)
            Dim aryTemp22() As String = New String() {"Mp3 Player"}
            dmstable1.AddRow(aryTemp22, False, False)
            Dim aryTemp23() As String = New String() {"Navigation System"}
            dmstable1.AddRow(aryTemp23, False, False)
            Dim aryTemp24() As String = New String() {"Premium Sound"}
            dmstable1.AddRow(aryTemp24, False, False)
            Dim aryTemp25() As String = New String() {"Air Conditioning"}
            dmstable1.AddRow(aryTemp25, False, False)
            Dim aryTemp26() As String = New String() {"Auxiliary Heating"}
            dmstable1.AddRow(aryTemp26, False, False)
            Dim aryTemp27() As String = New String() {"Climate Control"}
            dmstable1.AddRow(aryTemp27, False, False)
            Dim aryTemp28() As String = New String() {"Cruise Control"}
            dmstable1.AddRow(aryTemp28, False, False)
            Dim aryTemp29() As String = New String() {"Kitchenette"}
            dmstable1.AddRow(aryTemp29, False, False)
            Dim aryTemp30() As String = New String() {"Parking Sensors"}
            dmstable1.AddRow(aryTemp30, False, False)
            Dim aryTemp31() As String = New String() {"Power Assisted Steering"}
            dmstable1.AddRow(aryTemp31, False, False)
            Dim aryTemp32() As String = New String() {"Power Seats"}
            dmstable1.AddRow(aryTemp32, False, False)
            Dim aryTemp33() As String = New String() {"Power Windows"}
            dmstable1.AddRow(aryTemp33, False, False)
            Dim aryTemp34() As String = New String() {"Sleeping Berth"}
            dmstable1.AddRow(aryTemp34, False, False)
            Dim aryTemp35() As String = New String() {"Sunroof"}
            dmstable1.AddRow(aryTemp35, False, False)
            Dim aryTemp36() As String = New String() {"TV"}
            dmstable1.AddRow(aryTemp36, False, False)
            Dim aryTemp37() As String = New String() {"Imported Vehicle"}
            dmstable1.AddRow(aryTemp37, False, False)
            Dim aryTemp38() As String = New String() {"V5 Registration Document"}
            dmstable1.AddRow(aryTemp38, False, False)
            Dim aryTemp39() As String = New String() {"Independent Vehicle"}
            dmstable1.AddRow(aryTemp39, False, False)

        Catch ex As Exception
            MyBase.WriteDiagnostics("QualaVel.Ebay.frmEbayFeatures_LoadComercialFeatures Error :" + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Adds 20 motorcycle feature rows in a fixed order; as with the other lists, their sequence
    ''' defines what each position in a motorcycle Features string means.
    ''' </summary>
    Private Sub LoadMotorcycleFeatures()

        Try

            Dim aryTemp2() As String = New String() {"Bodywork Fairing"}
            dmstable1.AddRow(aryTemp2, False, False)
            Dim aryTemp3() As String = New String() {"Handlebars Clip Ons"}
            dmstable1.AddRow(aryTemp3, False, False)
            Dim aryTemp4() As String = New String() {"Headlights"}
            dmstable1.AddRow(aryTemp4, False, False)
            Dim aryTemp5() As String = New String() {"Mirrors"}
            dmstable1.AddRow(aryTemp5, False, False)
            Dim aryTemp6() As String = New String() {"Paint Job"}
            dmstable1.AddRow(aryTemp6, False, False)
            Dim aryTemp7() As String = New String() {"Rear Lights Indicators"}
            dmstable1.AddRow(aryTemp7, False, False)
            Dim aryTemp8() As String = New String() {"Windshield"}
            dmstable1.AddRow(aryTemp8, False, False)
            Dim aryTemp9() As String = New String() {"Anti Lock Breaks"}
            dmstable1.AddRow(aryTemp9, False, False)
            Dim aryTemp10() As String = New String() {"Case Topcase"}
            dmstable1.AddRow(aryTemp10, False, False)
            Dim aryTemp11() As String = New String() {"Immobiliser"}
            dmstable1.AddRow(aryTemp11, False, False)
            Dim aryTemp12() As String = New String() {"Rolling Bars Frame Slider"}
            dmstable1.AddRow(aryTemp12, False, False)
            Dim aryTemp13() As String = New String() {"Seat Cover Solo Seat"}
            dmstable1.AddRow(aryTemp13, False, False)
            Dim aryTemp14() As String = New String() {"Security Alarm"}
            dmstable1.AddRow(aryTemp14, False, False)
            Dim aryTemp15() As String = New String() {"Steering Damper"}
            dmstable1.AddRow(aryTemp15, False, False)
            Dim aryTemp16() As String = New String() {"Brakes"}
            dmstable1.AddRow(aryTemp16, False, False)
            Dim aryTemp17() As String = New String() {"Special Exhaust Slip On"}
            dmstable1.AddRow(aryTemp17, False, False)
            Dim aryTemp18() As String = New String() {"Suspension"}
            dmstable1.AddRow(aryTemp18, False, False)
            Dim aryTemp19() As String = New String() {"Tuned Engine"}
            dmstable1.AddRow(aryTemp19, False, False)
            Dim aryTemp20() As String = New String() {"V5 Registration Document"}
            dmstable1.AddRow(aryTemp20, False, False)
            Dim aryTemp21() As String = New String() {"Independent Vehicle"}
            dmstable1.AddRow(aryTemp21, False, False)

        Catch ex As Exception
            ' An error is logged with this method's tag and not rethrown, so the Load handler
            ' still goes on to apply the Features string to whatever rows exist.
            MyBase.WriteDiagnostics("QualaVel.Ebay.frmEbayFeatures_LoadMotorcycleFeatures Error :" + ex.Message, Nothing)
        End Try

    End Sub

    Private Sub LoadMotorhomeFeatures()

    End Sub

    ''' <summary>
    ''' Closes without touching _Features, so the caller reads whatever value it set before the form
    ''' was shown.
    ''' </summary>
    Private Sub btnCancelFeatures_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancelFeatures.Click
        Try
            Me.Close()
        Catch ex As Exception
            MyBase.WriteDiagnostics("QualaVel.Ebay.frmEbayFeatures_btnCancelFeatures_Click Error :" + ex.Message, Nothing)
        End Try

    End Sub

#End Region

End Class
