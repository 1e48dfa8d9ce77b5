''' <summary>
''' Wraps the lookup control lkpVehicleType so it can be used to pick a vehicle type, passing
''' data-binding settings on to it. When a data object is assigned, it can switch the lookup to the
''' "VEHICLE.TYPES.ALL" list. It then sets the lookup's default from a VehicleType entry in the
''' global system parameters. On Load, the stored record name and the Amc, Vmc and Svmc values are
''' copied to the lookup, so they must be set before the control loads. Refreshes from the data
''' object refresh the lookup, and validation or font changes on the lookup raise DmsChanged.
''' </summary>
Public Class QualaVelType
    Implements IDmsControl

    Public Event DmsChanged()

    <System.ComponentModel.Browsable(False)>
    Public Property DmsDataControl As clsDmsData Implements IDmsControl.DmsDataControl
        Get

            Return m_DmsControl
        End Get
        Set(value As clsDmsData)

            ' Assigning Nothing is ignored, so the previous data object and default stay in place.
            If Not IsNothing(value) Then
                m_DmsControl = value

                ' allowAll is read only here, so it must be set before DmsDataControl for the
                ' wider list to apply.
                If allowAll Then
                    lkpVehicleType.LookupItemName = "VEHICLE.TYPES.ALL"
                    lkpVehicleType.RefreshItem()
                End If

                Me.SetDefaultVehicleType()

            End If
        End Set
    End Property

    Property DmsRecordName As String
        Get
            Return m_DmsRecordName
        End Get
        Set(value As String)
            m_DmsRecordName = value
        End Set
    End Property

    Public Property Amc As Integer
        Get
            Return m_Amc
        End Get
        Set(value As Integer)
            m_Amc = value
        End Set
    End Property

    Public Property Vmc As Integer
        Get
            Return m_Vmc
        End Get
        Set(value As Integer)
            m_Vmc = value
        End Set
    End Property

    Public Property Svmc As Integer
        Get
            Return m_Svmc
        End Get
        Set(value As Integer)
            m_Svmc = value
        End Set
    End Property

#Region "Private Locals"

    Private WithEvents m_DmsControl As clsDmsData
    Private m_DmsRecordName As String
    Private m_CompanyNo As String

    Private m_Amc As Integer
    Private m_Vmc As Integer = 0
    Private m_Svmc As Integer = 0

    Private _initilized As Boolean = False

#End Region

    Public Property allowAll() As Boolean = False


#Region "Methods"

    <System.ComponentModel.Browsable(False)>
    Public ReadOnly Property SelectedText As String
        Get
            Return lkpVehicleType.SelectedText
        End Get
    End Property


    <System.ComponentModel.Browsable(False)>
    Public Property DefaultValue As String
        Get
            Return lkpVehicleType.DefaultValue
        End Get
        Set(value As String)
            lkpVehicleType.DefaultValue = value
        End Set
    End Property

    Private Sub SetDefaultVehicleType()

        ' sets the vehicle type based on what the vehicletype setting in the params file
        ' check the parameters file

        Dim row As Integer
        ' Builds a Params record from the global settings string; if Settings is Nothing, the ?.
        ' operator yields Nothing instead of throwing.
        m_DmsControl.CreateRecordOnly("Params")
        m_DmsControl.get_record("Params").StringVal = Extensions.[Global].Settings?.SystemParameters

        ' A result of 0 means no VehicleType entry was found, so the default falls back to "0".
        row = m_DmsControl.locate("Params", "VehicleType", 1, 0)
        If row = 0 Then

            lkpVehicleType.DefaultValue = "0"
            lkpVehicleType.RefreshItem()
            Exit Sub

        End If

        ' Column 2 of the matched row holds the value used as the lookup's default.
        lkpVehicleType.DefaultValue = m_DmsControl.get_data("Params", 2, row, 0)
        lkpVehicleType.RefreshItem()


    End Sub


#End Region


#Region "Form level events"

    ''' <summary>
    ''' Values are copied to the lookup only once, here, so later changes to these properties don't
    ''' reach it.
    ''' </summary>
    Private Sub QualaVelType2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        lkpVehicleType.DmsDataControl = m_DmsControl
        lkpVehicleType.DmsRecordName = m_DmsRecordName

        lkpVehicleType.Amc = m_Amc

        lkpVehicleType.Vmc = m_Vmc
        lkpVehicleType.Svmc = m_Svmc

    End Sub
#End Region

#Region "DMS Events"

    ''' <summary>
    ''' This runs whenever the assigned data object raises RefreshData, through the WithEvents
    ''' field.
    ''' </summary>
    Private Sub DmsControl_RefreshData() Handles m_DmsControl.RefreshData

        ' refresh the lookup on data refresh
        lkpVehicleType.RefreshItem()

    End Sub

#End Region

#Region "Control Events"

    ''' <summary>
    ''' A font change on the lookup is also reported to the host as DmsChanged.
    ''' </summary>
    Private Sub lkpVehicleType_FontChanged(sender As Object, e As EventArgs) Handles lkpVehicleType.FontChanged
        RaiseEvent DmsChanged()
    End Sub

    Private Sub lkpVehicleType_Validated(sender As Object, e As EventArgs) Handles lkpVehicleType.Validated
        RaiseEvent DmsChanged()
    End Sub


#End Region


End Class
