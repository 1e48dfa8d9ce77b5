''' <summary>
''' Calls the backend program WIN.SALES.DEMO.VEHICLES with the user's branch number and shows the
''' returned rows in a grid. When a row is selected, it keeps that row's first-column value and
''' closes, and callers then read the value through stockNumber.
''' </summary>
Public Class frmEnquiryDemoVehicles

    Inherits TalvoTia.frmDmsBase


    ''' <summary>
    ''' Stays empty if the form closes without a row being selected.
    ''' </summary>
    Private _stockNo As String = ""


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("tmp")
        dms.Data("tmp", 1, 0, 0) = CStr(dmsuser.BranchNo)

        dms.CreateRecordOnly("report")
        dms.set_record("report", dms.CallProg("WIN.SALES.DEMO.VEHICLES", dms.get_record("tmp")))
        Dim dv As DataView = dms.BuildDataSet("report").Tables(0).DefaultView
        rptDemoVehicles.DataSource = dv

        rptDemoVehicles.AutoWidthColumn()

    End Sub

    Private Sub rptDemoVehicles_RowSelected(ByVal RowNo As Integer) Handles rptDemoVehicles.RowSelected

        Try
            ' If reading the cell fails, the form stays open and the previous value is kept.
            _stockNo = Me.rptDemoVehicles.Item(RowNo, 0)
            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("frmEnquiryDemoVehicles_rptDemoVehicles_RowSelected - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Public ReadOnly Property stockNumber() As String
        Get
            stockNumber = _stockNo
        End Get
    End Property

End Class
