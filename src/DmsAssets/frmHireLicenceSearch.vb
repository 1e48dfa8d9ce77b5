' Searches the driver file for the given text while the form is built, with a wait message that is
' cleared once the asynchronous fill completes. Selecting a row returns OK and exposes that row's
' first column through LicenceNo.
Imports DorleVo
Public Class frmHireLicenceSearch
    Inherits TalvoTia.frmDmsBase

    Public Sub New(ByVal search As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Me.dms.PleaseWait("Searching Driver file...")
        Me.dms.CreateRecordOnly("tmp")
        ' The search text becomes the first value of a temporary record, which is sent with the
        ' call.
        Me.dms.data("tmp", 1, 0, 0) = search
        Me.DmsReport1.PopulateCallAsync("WIN.HIRE.DRIVER.SEARCH", Me.dms.Record("tmp"))
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Stays Nothing unless a row is selected.
    ''' </summary>
    Private _LicenceNo As String
    Public ReadOnly Property LicenceNo() As String
        Get
            Return _LicenceNo
        End Get
    End Property
    Private Sub frmHireLicenceSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me._LicenceNo = Me.DmsReport1.Item(RowNo, 0)
    End Sub
    Private Sub DmsReport1_PopulateComplete(ByVal Sender As DorleVo.DmsReport) Handles DmsReport1.PopulateComplete
        Me.dms.PleaseWaitClear()
    End Sub
End Class
