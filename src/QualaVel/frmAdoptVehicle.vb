' Collects a vehicle stock number and a date into the "Data" record when the form is built, then
' passes that record to the WIN.VEHICLES.ADOPT program when Adopt is clicked. The form closes only
' after that call returns without an exception. Setting Unadopt changes only the window title.
Imports DorleVo

Public Class frmAdoptVehicle
    Dim _unadopt As Boolean

    Sub New(ByVal StockNo As String)
        InitializeComponent()
        ' The record must exist before its fields are assigned below.
        dms.CreateRecordOnly("Data")

        dms.Data("Data", 1, 0, 0) = StockNo
        dms.Data("Data", 2, 0, 0) = CStr(clsDmsData.Date)
    End Sub

    Private Sub frmAdoptVehicle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Property Unadopt() As Boolean
        Get
            Return _unadopt
        End Get
        Set(ByVal Value As Boolean)
            _unadopt = Value
            If _unadopt Then
                Me.Text = "Unadopt Vehicle"
            Else
                Me.Text = "Adopt"
            End If

        End Set

    End Property

    Private Sub btnAdopt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdopt.Click
        Try
            ' If CallProg throws, Close is skipped, so the form stays open and the message goes to
            ' diagnostics.
            dms.CallProg("WIN.VEHICLES.ADOPT", dms.Record("Data"))
            Me.Close()
        Catch exp As Exception
            WriteDiagnostics("QualaVel.frmAdoptVehicle.btnAdopt_Click() - Error: " & exp.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
