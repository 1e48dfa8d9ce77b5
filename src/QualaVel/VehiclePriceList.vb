' Lets the user narrow a list of vehicle models by make, model and attributes held in the
' "Vehicle" DMS record, then returns the code of the chosen model. The constructor leaves a
' placeholder record in DMS memory that the lookups, validation handlers and search all read and
' write. Changing the make or model rewrites that record and then calls PopulateData to repoint
' the dependent lookups. Button1 fills the grid from the record. Picking a row stores its code,
' sets DialogResult to OK and closes the form, so callers read ModelCode afterwards.
Imports DorleVo
Imports TalvoTia

Friend Class VehiclePriceList
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' The last make and model seen, compared in the Validated handlers so the record is only
    ''' rewritten on a real change. They start as Nothing, which VB compares as equal to "", so an
    ''' empty first value counts as unchanged.
    ''' </summary>
    Private VehicleMake As String
    Private VehicleModel As String

    ''' <summary>
    ''' Set only when a grid row is selected; it stays Nothing if the form is closed any other way.
    ''' </summary>
    Dim m_ModelCode As String


    Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'We need to leave a blank record in the DMS memory
        dms.createrecord("Vehicle", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.ReadFirstAndLock)

    End Sub
    ''' <summary>
    ''' Each lookup name is the make (value 1), plus the model (value 2) for every lookup except
    ''' txtModel, plus a list suffix. Errors are only logged, so the lookups keep their old names.
    ''' </summary>
    Private Sub PopulateData()
        Try
            'Reposition the Lookups
            txtModel.LookupItemName = dms.get_data("Vehicle", 1, 1, 0) & ".MODELS"
            ' For example, make "A" and model "B" give "A.B.DERIVATIVES".
            txtDerivative.LookupItemName = dms.get_data("Vehicle", 1, 1, 0) & "." & dms.get_data("Vehicle", 1, 2, 0) & ".DERIVATIVES"
            txtEngineSize.LookupItemName = dms.get_data("Vehicle", 1, 1, 0) & "." & dms.get_data("Vehicle", 1, 2, 0) & ".ENGINE CC"
            txtEngineType.LookupItemName = dms.get_data("Vehicle", 1, 1, 0) & "." & dms.get_data("Vehicle", 1, 2, 0) & ".ENGINE TYPES"
            txtTransmission.LookupItemName = dms.get_data("Vehicle", 1, 1, 0) & "." & dms.get_data("Vehicle", 1, 2, 0) & ".TRANSMISSIONS"
            txtBodyStyle.LookupItemName = dms.get_data("Vehicle", 1, 1, 0) & "." & dms.get_data("Vehicle", 1, 2, 0) & ".BODIES"
            txtModelYear.LookupItemName = dms.get_data("Vehicle", 1, 1, 0) & "." & dms.get_data("Vehicle", 1, 2, 0) & ".MODEL DATES"

        Catch ex As Exception
            WriteDiagnostics("QualaVel.VehiclePriceList.PopulateData - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmCustomerVehicle_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

    End Sub

    ''' <summary>
    ''' Runs only when value 1 differs from the stored make. It writes the make back through
    ''' set_data with value index 0, restores the type, then repoints the lookups.
    ''' </summary>
    Private Sub DmsLookup1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsLookup1.Validated
        Try
            'Has the vehicle make changed?
            If VehicleMake <> dms.get_data("Vehicle", 1, 1, 0) Then
                Dim sTemp As String

                'Vehicle make has changed, so we need to update the look up and empty the model field
                sTemp = dms.get_data("Vehicle", 1, 9, 0)
                ' Value 9 holds the vehicle type (bound to the hidden QualaVelType1, Vmc 9). It
                ' is read before this write and put back after it, so a make change keeps the
                ' chosen type.
                dms.set_data("Vehicle", 1, 0, 0, dms.get_data("Vehicle", 1, 1, 0))
                dms.set_data("Vehicle", 1, 9, 0, sTemp)
                PopulateData()

                'Store the current make
                VehicleMake = dms.get_data("Vehicle", 1, 1, 0)
                ' Cleared so that any non-empty model entered next counts as a change in
                ' txtModel_Validated.
                VehicleModel = ""

            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.VehiclePriceList.DmsLookup1_Validated - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub txtModel_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtModel.Validated
        Try
            'Has the vehicle model changed?
            If VehicleModel <> dms.get_data("Vehicle", 1, 2, 0) Then
                Dim sTemp As String

                'Vehicle model has changed, so we need to update the look ups
                sTemp = dms.get_data("Vehicle", 1, 9, 0)
                ' Replaces the whole record text with only make and model, joined by Chr(253), so
                ' every other value is dropped. Value 9 is saved first and written back on the
                ' next line for this reason.
                dms.get_record("Vehicle").StringVal = dms.get_data("Vehicle", 1, 1, 0) & Chr(253) & dms.get_data("Vehicle", 1, 2, 0)
                dms.set_data("Vehicle", 1, 9, 0, sTemp)

                PopulateData()
                'Store the current model
                VehicleModel = dms.get_data("Vehicle", 1, 2, 0)

            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.VehiclePriceList.txtModel_Validated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub VehiclePriceList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Nine columns, with Code in column 1, which modelList_RowSelected reads.
            With Me.modelList
                .Cols = 9
                .ColHeaderDesc(1) = "Code"
                .ColWidth(1) = 35
                .ColHeaderDesc(2) = "Make"
                .ColWidth(2) = 80
                .ColHeaderDesc(3) = "Model"
                .ColWidth(3) = 80
                .ColHeaderDesc(4) = "Derivative"
                .ColWidth(4) = 80
                .ColHeaderDesc(5) = "Engine Size"
                .ColWidth(5) = 80
                .ColHeaderDesc(6) = "Engine Type"
                .ColWidth(6) = 80
                .ColHeaderDesc(7) = "Transmission"
                .ColWidth(7) = 80
                .ColHeaderDesc(8) = "Body Style"
                .ColWidth(8) = 80
                .ColHeaderDesc(9) = "Model Year"
                .ColWidth(9) = 80
                .AllowManualSort = True
            End With
        Catch ex As Exception
            WriteDiagnostics("QualaVel.VehiclePriceList.VehiclePriceList_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The button is disabled while the search runs. It is re-enabled on both the success and error
    ''' paths, so a failure cannot leave it disabled. The whole Vehicle record is passed to
    ''' "WIN.MODEL.LIST" as the search input.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Me.Button1.Enabled = False
            modelList.AllowManualSort = True
            modelList.PopulateCall("WIN.MODEL.LIST", dms.get_record("Vehicle"))
            Me.Button1.Enabled = True

        Catch ex As Exception
            WriteDiagnostics("QualaVel.VehiclePriceList.Button1_Click - Error: " & ex.Message, Nothing)
            Me.Button1.Enabled = True
        End Try
    End Sub

    Private Sub modelList_RowSelected(RowNo As Integer) Handles modelList.RowSelected
        Try
            ' Column 1 of the chosen row holds the code. This is the only place m_ModelCode is set
            ' before the form closes with OK.
            m_ModelCode = modelList.data(RowNo, 1, 1)
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.VehiclePriceList.modelList_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public ReadOnly Property ModelCode As String
        Get
            ModelCode = m_ModelCode
        End Get
    End Property

    Private Sub QualaVelType1_DmsChanged() Handles QualaVelType1.DmsChanged
        Try

            ' Type values "2", "4" and "5" switch the labels to Size, Weight and Berths. The
            ' transmission label becomes Beds for "5" and Axles for the other two. Any other
            ' value, including empty, restores the default labels.
            If dms.get_data("Vehicle", 1, 9, 0) = "2" Or dms.get_data("Vehicle", 1, 9, 0) = "4" Or dms.get_data("Vehicle", 1, 9, 0) = "5" Then
                lblEngineSize.Text = "Size"
                lblEngineType.Text = "Weight"
                If dms.get_data("Vehicle", 1, 9, 0) = "5" Then
                    lblTransmission.Text = "Beds"
                Else
                    lblTransmission.Text = "Axles"
                End If
                lblBodyStyle.Text = "Berths"
            Else
                lblEngineSize.Text = "Engine Size"
                lblEngineType.Text = "Engine Type"
                lblTransmission.Text = "Transmission"
                lblBodyStyle.Text = "Body Style"
            End If

        Catch ex As Exception
            WriteDiagnostics("QualaVel.VehiclePriceList.QualaVelType1_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
