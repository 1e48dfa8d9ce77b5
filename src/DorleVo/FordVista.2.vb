' Fetches the record for the current stock number when the control loads. StockNumber is put into
' a temporary FordTmp record, which is sent asynchronously to the WIN.FORD.VISTA.READ program, and
' the result is stored as the FordVista record. StockNumber therefore has to be assigned before
' OnLoad runs.
Imports DevExpress.XtraEditors
Imports PrideRel

Imports Core.Services
Imports Core.Services.Util
Imports System.IO
Imports WinFormHtmlEditor
Imports System.Threading.Tasks

Partial Public Class FordVista
    Inherits DmsControlBase

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Property StockNumber() As String
        Get
            Return _stockNumber
        End Get
        Set(ByVal value As String)
            _stockNumber = value
        End Set
    End Property

    Protected Overrides Async Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        ' Because OnLoad is an Async Sub, exceptions from LoadDataAsync are raised on the UI
        ' context instead of being returned to a caller.
        Await LoadDataAsync()
    End Sub
    Async Function LoadDataAsync() As Task
        'Adding an array for the FordVista File.
        _dmsDataControl.CreateRecordOnly("FordVista")
        _dmsDataControl.CreateRecordOnly("FordTmp")
        _dmsDataControl.data("FordTmp", 1, 1, 0) = StockNumber
        With _dmsDataControl
            .record("FordVista") = Await _dmsDataControl.CallProgAsync("WIN.FORD.VISTA.READ", _dmsDataControl.record("FordTmp"))
        End With
        Dim recData = _dmsDataControl.record("").StringVal.Split(clsDmsData.AM)
    End Function

End Class
