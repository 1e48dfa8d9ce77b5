' Part of the workshop reception form. It holds a refresh timer, a vehicle search box and view
' flags, and prepares two grids. PopulateDueOutColumns reads the reception report's numeric Date
' Out and Time Out values and writes sortable and display-formatted due-out columns back into the
' same table. applyPreview switches the sales work grid to preview rows drawn by a custom handler.
Imports PrideRel.Utilities
Imports TalvoTia
Imports JalriTo
Imports DorleVo
Imports DmsObjects.Objects
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data.Filtering
Imports MinoZa.Hpi.Objects
Imports DmsPurchaseOrder.PurchaseOrder

Partial Public Class frmWorkshopReception
    Inherits TalvoTia.frmDmsBase

    Private WithEvents Timer As New System.Windows.Forms.Timer
    Private WithEvents _vhcSearchBox As New DevExpress.XtraEditors.TextEdit
    Private savedFilterString As String = String.Empty
    Private _OpenOnVhcTab As Boolean = False
    Private _followUpShow As Boolean = False

    Public Property OpenOnVhcTab As Boolean
        Set(value As Boolean)
            _OpenOnVhcTab = value
        End Set
        Get
            Return _OpenOnVhcTab
        End Get
    End Property


    Public Sub New()
        MyBase.New()
        InitializeComponent()
        CheckForIllegalCrossThreadCalls = False
        ' 90000 ms is 90 seconds; the timer is only configured here, not started.
        Timer.Interval = 90000
    End Sub

#Region " Form Load "

    Private Sub popultatevehicleDashboard()
    End Sub

#End Region

    Private Sub PopulateDueOutColumns()
        Dim src As DataTable = Nothing
        Try
            src = Me.rptReception.SourceDataView.Table
            If src Is Nothing Then Exit Sub
            If Not src.Columns.Contains("Date Out") OrElse Not src.Columns.Contains("Time Out") Then
                Exit Sub
            End If
            ' Derived columns are added only when absent, so repeated calls refill them rather
            ' than failing on duplicate names.
            If Not src.Columns.Contains("DueOutSort") Then src.Columns.Add("DueOutSort", GetType(DateTime))
            If Not src.Columns.Contains("DueOutDate") Then src.Columns.Add("DueOutDate", GetType(String))
            If Not src.Columns.Contains("DueOutTime") Then src.Columns.Add("DueOutTime", GetType(String))
            For Each row As DataRow In src.Rows
                Dim d As Integer
                ' Date Out holds a day count; zero, negative or non-numeric values count as no due
                ' date, and Time Out is an optional number of seconds added to that day.
                Dim dateOk As Boolean = Integer.TryParse(row("Date Out").ToString(), d) AndAlso d > 0
                Dim t As Integer
                Dim timeOk As Boolean = Integer.TryParse(row("Time Out").ToString(), t)
                If dateOk Then
                    Dim dt As DateTime = s_pickEpoch.AddDays(d)
                    ' For example, d = 3 and t = 5400 give three days after s_pickEpoch plus 1.5
                    ' hours, with DueOutTime shown as "01:30".
                    If timeOk Then dt = dt.AddSeconds(t)
                    row("DueOutSort") = dt
                    row("DueOutDate") = dt.ToString("dd/MM/yy")
                    row("DueOutTime") = If(timeOk, TimeSpan.FromSeconds(t).ToString("hh\:mm"), "")
                Else
                    ' MaxValue makes undated rows sort after every dated row in ascending order.
                    row("DueOutSort") = DateTime.MaxValue
                    row("DueOutDate") = ""
                    row("DueOutTime") = ""
                End If
            Next
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_PopulateDueOutColumns - Error: " & ex.Message, Nothing)
        End Try
    End Sub


#Region "Preview Settings"

    Private Sub applyPreview()
        Try
            ' Hide "Preview" column
            Dim previewColumn As DevExpress.XtraGrid.Columns.GridColumn = Me.rptSalesWork.GridView1.Columns("Preview")
            ' Any exception in this setup is swallowed without logging, unlike
            ' PopulateDueOutColumns.
            If previewColumn IsNot Nothing Then previewColumn.Visible = False

            ' Apply preview
            Me.rptSalesWork.GridView1.OptionsView.ShowPreview = True

            ' Apply custom preview row highlighting
            AddHandler Me.rptSalesWork.GridView1.CustomDrawRowPreview, AddressOf GridView_CustomDrawRowPreview


        Catch ex As Exception

        End Try
    End Sub

#End Region

End Class
