' Dialog that looks up assets through the WIN.ASSET.SEARCH call and returns the chosen asset
' number. The constructors fill fields of the "Search" record (2 reg no, 3 branch, 4 hire-only
' flag, 5 vehicle group, 6 and 7 dates) and start filling the list without waiting. Choosing a
' row, or a search that finds a single match, sets AssetNo, returns OK and closes the form, so the
' caller reads AssetNo after ShowDialog.
Option Strict Off

Public Class frmAssetSearch
    Inherits TalvoTia.frmDmsBase

    '***********modular variables **************
    Private _AssetSearch As Boolean = False
    Private _HireOnly As Boolean = False
    Private _VehicleGroup As String
    Private _DateFrom As String
    Private _DateTo As String
    Private _RegNo As String
    Private _AssetNo As String
    '***********modular variables **************
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    Public Sub New(ByVal VehicleGroup As String, ByVal DateAvailableFrom As String, ByVal DateAvailableTo As String)
        MyBase.New()
        InitializeComponent()
        ' Any group other than "999" turns on the hire-only flag (field 4 = 1). With "999" the
        ' flag stays off, but "999" is still sent as the group and the branch is still set.
        If VehicleGroup <> "999" Then
            _HireOnly = True
        Else
            _HireOnly = False
        End If
        _VehicleGroup = VehicleGroup
        _DateFrom = DateAvailableFrom
        _DateTo = DateAvailableTo
        dms.CreateRecordOnly("Search")
        If _HireOnly Then
            dms.data("Search", 4, 0, 0) = 1
        End If
        dms.data("Search", 3, 0, 0) = dmsuser.BranchNo
        dms.data("Search", 5, 0, 0) = _VehicleGroup
        dms.data("Search", 6, 0, 0) = _DateFrom
        dms.data("Search", 7, 0, 0) = _DateTo
        dms.data("Search", 2, 0, 0) = _RegNo
        ' This call is not awaited, so the constructor returns while the list is still filling.
        rptSearchAsset.PopulateCallAsync("WIN.ASSET.SEARCH", dms.record("Search"), False)
    End Sub
    Public Sub New(ByVal VehicleGroup As String, ByVal DateAvailableFrom As String, ByVal DateAvailableTo As String, ByVal RegNo As String)
        MyBase.New()
        InitializeComponent()
        _HireOnly = True
        _VehicleGroup = VehicleGroup
        ' Example: ("999", from, to, "AB12") clears the group, turns off hire-only and marks an
        ' asset search. Field 3 then gets no branch, and the group is sent as an empty string.
        If _VehicleGroup = "999" Then
            _VehicleGroup = ""
            _HireOnly = False
            _AssetSearch = True
        End If
        _DateFrom = DateAvailableFrom
        _DateTo = DateAvailableTo
        _RegNo = RegNo
        dms.CreateRecordOnly("Search")
        If _HireOnly Then
            dms.data("Search", 4, 0, 0) = 1
        End If
        ' Only searches tied to a vehicle group are limited to the user's branch.
        If Not _AssetSearch Then
            dms.data("Search", 3, 0, 0) = dmsuser.BranchNo
        End If
        dms.data("Search", 5, 0, 0) = _VehicleGroup
        dms.data("Search", 6, 0, 0) = _DateFrom
        dms.data("Search", 7, 0, 0) = _DateTo
        dms.data("Search", 2, 0, 0) = _RegNo
        rptSearchAsset.PopulateCallAsync("WIN.ASSET.SEARCH", dms.record("Search"), False)
    End Sub

    Public Property AssetNo() As String
        Get
            AssetNo = _AssetNo
        End Get
        Set(ByVal Value As String)
            _AssetNo = Value
        End Set
    End Property

    Private Sub frmAssetSearch_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This runs after either constructor has already filled the record and started the call.
        dms.CreateRecordOnly("Search")
    End Sub

    Private Sub btnSearchAsset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchAsset.Click
        Try
            searchAsset()
        Catch ex As Exception
            WriteDiagnostics("frmAssetSearch.vb_btnSearchAsset_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptSearchAsset_RowSelected(ByVal RowNo As Integer) Handles rptSearchAsset.RowSelected
        Try
            AssetNo = rptSearchAsset.Item(RowNo, 1)
            DialogResult = System.Windows.Forms.DialogResult.OK
            Close()
        Catch ex As Exception
            WriteDiagnostics("frmAssetSearch.vb_rptSearchAsset_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' This is an Async Sub, so the button handler's Try only covers the work before the first
    ''' Await. For that reason this method keeps its own handler.
    ''' </summary>
    Private Async Sub searchAsset()
        Try
        ' In hire-only mode, the constructor's filters are written back before each run. Otherwise
        ' the record is sent as it stands.
        If _HireOnly = True Then
            dms.data("Search", 4, 0, 0) = 1 'add Hire only 1=yes
            If Not _AssetSearch Then
                dms.data("Search", 3, 0, 0) = dmsuser.BranchNo
            End If
            dms.data("Search", 5, 0, 0) = _VehicleGroup
            dms.data("Search", 6, 0, 0) = _DateFrom
            dms.data("Search", 7, 0, 0) = _DateTo
        End If
        Await rptSearchAsset.PopulateCallAsync("WIN.ASSET.SEARCH", dms.record("Search"), False)

        If rptSearchAsset.VisibleRowCount = 1 Then
            If rptSearchAsset.Item(0, 1) <> "" Then
                ' A lone match is picked automatically only for asset searches (blank group or a
                ' reg no given). A single hire match still waits for the user to choose it.
                If _VehicleGroup = "" Or _RegNo <> "" Then 'Assets are being searched
                    AssetNo = rptSearchAsset.Item(0, 1)
                    DialogResult = System.Windows.Forms.DialogResult.OK
                    Close()
                End If
            End If
        End If
        Catch ex As Exception
            WriteDiagnostics("frmAssetSearch.vb_searchAsset - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
