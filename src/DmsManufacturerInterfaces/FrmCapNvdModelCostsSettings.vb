' Loads a vehicle make's models from the CAP HPI identification service into a lookup when the
' dialog opens, and exposes the picked model name plus a discount percentage and pound cost kept
' in DMS under "tmp". VehicleType and VehicleMakeCode must be set before the form loads, because
' the service call reads them. The returned XML nodes become a code-to-text dictionary for the
' lookup, and picking an entry sets VehicleModel.
Imports DevExpress.XtraEditors

Public Class FrmCapNvdModelCostsSettings

    Private ReadOnly _capService As Plugins.Master.CAP_HPI.Vehicle_Identification.Services.CapHpiVehicleIdentificationService
    Private ReadOnly _subscriberId As Integer
    Private ReadOnly _password As String
    Private ReadOnly _currentModelsOnly As Boolean

    Public Property VehicleType As String
    Public Property VehicleMakeCode As Integer
    Public Property VehicleModel As String

    Public Property VehicleModelCostDiscountPercentage() As String
        Get
            Return Me.DMS("tmp", 1)
        End Get
        Set(ByVal Value As String)
            Me.DMS("tmp", 1) = Value
        End Set
    End Property

    Public Property VehicleModelCostInPound() As String
        Get
            Return Me.DMS("tmp", 2)
        End Get
        Set(ByVal Value As String)
            Me.DMS("tmp", 2) = Value
        End Set
    End Property

    Public Sub New(capService As Plugins.Master.CAP_HPI.Vehicle_Identification.Services.CapHpiVehicleIdentificationService, subscriberId As String, password As String, currentModelsOnly As Boolean)
        InitializeComponent()
        _capService = capService
        ' The string argument is converted to Integer on assignment, so it must hold a whole
        ' number or construction fails.
        _subscriberId = subscriberId
        _password = password
        _currentModelsOnly = currentModelsOnly
    End Sub

    Private Function BuildCapModels(nodes As List(Of Xml.Linq.XElement)) As Dictionary(Of String, String)
        Dim result = New Dictionary(Of String, String)()

        Dim serializer As New Xml.Serialization.XmlSerializer(GetType(Plugins.Master.CAP_HPI.Vehicle_Identification.Models.VehicleModelsTable))
        ' The nodes are wrapped in one Returned_DataSet root with an XML declaration so the
        ' serializer reads them as a single VehicleModelsTable document.
        Using reader As System.IO.TextReader = New System.IO.StringReader([String].Concat("<?xml version=""1.0"" encoding=""utf-8"" ?><Returned_DataSet>", [String].Concat(Of Xml.Linq.XElement)(nodes), "</Returned_DataSet>"))
            Dim capModels As List(Of Plugins.Master.CAP_HPI.Vehicle_Identification.Models.VehicleModelsDataSetTable) = TryCast(serializer.Deserialize(reader), Plugins.Master.CAP_HPI.Vehicle_Identification.Models.VehicleModelsTable).Diffgram.NewDataSet.ToList()
            For Each capModel As Plugins.Master.CAP_HPI.Vehicle_Identification.Models.VehicleModelsDataSetTable In capModels
                ' Keys are model codes, and a repeated code makes Add throw, which
                ' GetVehicleModels reports in a message box. Values look like "2019 - Focus", with
                ' trailing spaces trimmed from both parts.
                result.Add(capModel.Code, String.Format("{0} - {1}", capModel.Introduced.ToString().TrimEnd(), capModel.Name.TrimEnd()))
            Next
        End Using

        Return result
    End Function

    Private Sub LueModel_EditValueChanged(sender As Object, e As EventArgs) Handles LueModel.EditValueChanged
        Dim normalModelString = Me.LueModel.Properties.GetDisplayText(LueModel.EditValue)
        ' Splitting at the first dash only keeps dashes inside the model name, so "2019 - Focus
        ' ST-Line" gives "Focus ST-Line". Text with no dash, such as an empty display text, has no
        ' second part and leaves the model empty.
        Dim dashArray = normalModelString.Split(New Char() {"-"c}, 2)
        If dashArray.Length > 1 Then
            Me.VehicleModel = dashArray(1).TrimStart()
        Else
            Me.VehicleModel = String.Empty
        End If
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Setting DialogResult closes a form shown with ShowDialog, so no Close call is needed
        ' here.
        Me.DialogResult = DialogResult.OK
    End Sub

    Public Async Function GetVehicleModels() As Task
        Try
            Dim result As CapHpiIdentificationServiceReference.CAPDataSetResult = Await _capService.GetVehicleModelsAsync(_subscriberId, _password, Me.VehicleType, Me.VehicleMakeCode, True, _currentModelsOnly, String.Empty)
            ' On failure the service's FailMessage is shown and the lookup keeps whatever data
            ' source it already had.
            If result.Success Then
                LueModel.Properties.DataSource = BuildCapModels(result.Returned_DataSet.Nodes)
            Else
                XtraMessageBox.Show(String.Format("Error while getting list of models from CAP!{0}{1}", vbNewLine, result.FailMessage), "Oh no!", MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            XtraMessageBox.Show(String.Format("Error while getting list of models from CAP!{0}{1}", vbNewLine, ex.Message), "Oh no!", MessageBoxButtons.OK)
        End Try
    End Function

    ''' <summary>
    ''' An Async Sub suits this event handler, since GetVehicleModels catches its own exceptions and
    ''' none escape to the form.
    ''' </summary>
    Private Async Sub FrmCapNvdModelCostsSettings_Load(sender As Object, e As EventArgs) Handles Me.Load
        Await GetVehicleModels()
    End Sub
End Class
