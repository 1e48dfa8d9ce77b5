' Scans one page from the device, shows it, and saves it as a JPEG in the folder the repository
' names before registering the file with that repository. Scan fills _page, and SaveScan needs it,
' so saving before a successful scan only sets a status message. When ComponentCall is set, the
' comment box is disabled on load and the file name itself is passed as the comment.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO

''' <summary>
''' Scans a page and hands it to the host's repository. Called from a record (ComponentCall), the
''' file is named TYPE_ID_... so the host files it against that record automatically.
''' </summary>
Public Class ScanningForm

    Private ReadOnly _repository As IScanningFileRepository
    Private ReadOnly _device As New Scanner.ScannerDevice
    ''' <summary>
    ''' Holds the last page scanned. A failed scan throws before the assignment, so the previous
    ''' page stays.
    ''' </summary>
    Private _page As Image

    Public Property ComponentCall As Boolean
    Public Property IdOfRec As String
    ''' <summary>Customer, Vehicle, Appraisal, PurchaseLedger, JobCard as 0 to 4.</summary>
    Public Property TypeOfRec As Integer

    Public Sub New(ByVal repository As IScanningFileRepository)
        InitializeComponent()
        _repository = repository
    End Sub

    ''' <summary>
    ''' On failure the error text goes to the status label and False is returned. No exception
    ''' reaches the caller.
    ''' </summary>
    Public Function Scan() As Boolean
        Try
            _page = _device.Acquire()
            picPage.Image = _page
            lblStatus.Text = "Page scanned"
            Return True
        Catch ex As Exception
            lblStatus.Text = "Scan failed: " & ex.Message
            Return False
        End Try
    End Function

    Public Function SaveScan() As Boolean
        If _page Is Nothing Then
            lblStatus.Text = "Nothing scanned"
            Return False
        End If
        Dim folder As String = _repository.GetPath()
        If Not Directory.Exists(folder) Then
            Directory.CreateDirectory(folder)
        End If
        ' Fourteen digits in local time, from the year down to the second. A second save in the
        ' same second with the same prefix writes to the same path.
        Dim stamp As String = Now.ToString("yyyyMMddHHmmss")
        Dim fileName As String
        If ComponentCall Then
            ' TypeOfRec indexes this array, so TypeOfRec 1 with IdOfRec 42 gives "VEH_42_" plus
            ' the stamp plus ".jpg". A value outside 0 to 4 throws IndexOutOfRangeException.
            fileName = {"CUS", "VEH", "APP", "PL", "JOB"}(TypeOfRec) & "_" & IdOfRec & "_" & stamp & ".jpg"
        Else
            fileName = "SCAN_" & stamp & ".jpg"
        End If
        Dim path As String = System.IO.Path.Combine(folder, fileName)
        _page.Save(path, ImageFormat.Jpeg)
        Dim comment As String = If(ComponentCall, fileName, txtComment.Text)
        ' The JPEG is already on disk before SaveFile runs, so a False result leaves the file in
        ' the folder.
        If _repository.SaveFile(path, comment, ComponentCall) Then
            lblStatus.Text = "Saved"
            Return True
        End If
        lblStatus.Text = "Not saved"
        Return False
    End Function

    Private Sub btnScan_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnScan.Click
        Scan()
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
        ' The form closes only after a successful save, so after a failed save the page stays
        ' available for another try.
        If SaveScan() Then
            Close()
        End If
    End Sub

    Private Sub ScanningForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        txtComment.Enabled = Not ComponentCall
    End Sub

End Class
