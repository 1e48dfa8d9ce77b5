' Fetches a vehicle valuation from the CAP HPI valuation service and shows it in this control's
' text boxes. The registration is read from the current DMS record, and the mileage comes from
' GetMileage. Setting Amc also ties the CAP ID text box to the same record and data control.
' CapService must be assigned before GetValuationAsync runs.
Imports Plugins.Master.CAP_HPI.Vehicle_Valuation.Services
Imports Plugins.Master.CAP_HPI.Vehicle_Valuation.Models
Imports Plugins.Master.Common

''' =====================================================================
''' Class ValuationCapControl
''' =====================================================================
Public Class ValuationCapControl


    ''' <summary>
    ''' GetValuationAsync calls through this directly, so it has to be set first.
    ''' </summary>
    Public Property CapService As ICapHpiVehicleValuationService

#Region "Constructor"

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub


#End Region

#Region "Properties"

    ''' <summary>
    ''' The AMC number is pointing to the text box which is pointing to the data.
    ''' </summary>
    ''' <value>Integer</value>
    Public Overrides Property Amc() As Integer
        Get
            Return MyBase.Amc
        End Get
        Set(ByVal Value As Integer)

            MyBase.Amc = Value

            ' DmsRecordName and DmsControl are copied at the moment Amc is set, so they should
            ' already hold their final values. Vmc is always fixed at 1.
            Me.CapIdDmsTb.RecordName = DmsRecordName
            Me.CapIdDmsTb.DmsDataControl = DmsControl
            Me.CapIdDmsTb.Amc = Value
            Me.CapIdDmsTb.Vmc = 1

        End Set
    End Property

#End Region

#Region "Implementation"

    ''' <summary>
    ''' Gets vehicle details.
    ''' </summary>
    Public Overrides Async Function GetValuationAsync() As Task
      
            Try

                ' Get RegNumber
                Dim registration As String = Me.DmsControl.data(Me.DmsRecordName, 6, 0, 0)
                ' The registration comes from field 6 of the current record. The third argument is
                ' passed as Nothing.
                Dim valuation As CapVehicleValuationResult = Await CapService.GetVehicleValuationAsync(registration, GetMileage(), Nothing)

                ' When a fail reason is present, a message is shown and no text box is changed.
                If Not String.IsNullOrEmpty(valuation.FailReason) Then
                    MsgBox($"Valuation Failed: {valuation.FailReason}. Please contact CAP", MsgBoxStyle.Exclamation, "Valuation Failed")
                    Exit Function
                End If

                Me.CleanDmsTextBox.Text = valuation.Clean
                Me.AverageDmsTextBox.Text = valuation.Average
                Me.RetailDmsTextBox.Text = valuation.Retail
                Me.belowDmsTb.Text = valuation.Below
                ' This stamps the local time of the fetch, not a date taken from the valuation.
                Me.DateLastDmsTextBox.Text = Date.Now
                Me.CapIdDmsTb.Text = valuation.CapId

            Catch ex As Exception
                ' Callers receive a plain Exception holding only the original message, without the
                ' original exception's type or stack trace.
                Throw New Exception(ex.Message)
            End Try

    End Function

#End Region

End Class
