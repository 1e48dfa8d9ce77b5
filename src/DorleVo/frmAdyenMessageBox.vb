' Shows a waiting form while a card-terminal payment completes, polling a backend program about
' once per second with reqId and brID until the status is no longer "Waiting" or 120 polls have
' run. The caller sets the public ID fields before showing the form and reads respond after it
' closes. The cancel button and the poll loop share _canceled, so respond gets only one set of
' entries.
Imports System.Threading

Public Class frmAdyenMessageBox

    Private frmBackground As New frmBlackBackground
    Private _dms As clsDmsData
    ''' <summary>
    ''' Set only by the cancel button; Check tests it after each Await, so a poll in flight when the
    ''' user cancels adds nothing to respond.
    ''' </summary>
    Private _canceled As Boolean

    ''' <summary>
    ''' Receives three entries before closing: status, auth code, message.
    ''' </summary>
    Public respond As New List(Of String)
    Public reqId As String
    Public brID As Integer
    Public refId As String
    Public poiid As String

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        _dms = New clsDmsData
    End Sub

    Private Sub frmAdyenMessageBox_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Check is Async Sub, so Load returns at its first Await and polling runs while the form
        ' is shown.
        Check()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'send request TO the server to stop connecting
        _canceled = True
        _dms.CreateRecordOnly("ADYEN.CANCEL")
        _dms.data("ADYEN.CANCEL", 1) = reqId
        _dms.data("ADYEN.CANCEL", 2) = refId
        _dms.data("ADYEN.CANCEL", 3) = poiid
        _dms.data("ADYEN.CANCEL", 4) = brID
        _dms.record("ADYEN.CANCEL") = _dms.CallProg("WIN.ADYEN.TERMINAL.PAYMENT.CANCEL", _dms.record("ADYEN.CANCEL"))
        respond.Add("Failed")
        respond.Add("")
        respond.Add("Card tarnsaction canceled!")
        Me.Close()

    End Sub

    Private Async Sub Check()
        Dim UserCanceled = ""
        Dim counter As Integer = 0
        While True
            Await System.Threading.Tasks.Task.Delay(1000)
            If _canceled Then Return
            counter = counter + 1
            _dms.CreateRecordOnly("ADYEN.RESPOND")
            _dms.data("ADYEN.RESPOND", 1) = reqId
            _dms.data("ADYEN.RESPOND", 2) = CStr(brID)
            _dms.record("ADYEN.RESPOND") = Await _dms.CallProgAsync("WIN.ADYEN.TERMINAL.PAYMENT.CHECK", _dms.record("ADYEN.RESPOND"))
            If _canceled Then Return
            UserCanceled = _dms.data("ADYEN.RESPOND", 1)

            ' On the 120th poll the loop ends even if the status is still "Waiting", and that
            ' status is passed on. Each pass waits one second plus the call time, so this takes at
            ' least two minutes.
            If counter = 120 Or UserCanceled <> "Waiting" Then
                Exit While
            End If
        End While

        'error
        respond.Add(_dms.data("ADYEN.RESPOND", 1))
        'authcode
        respond.Add(_dms.data("ADYEN.RESPOND", 2))
        'message
        respond.Add(_dms.data("ADYEN.RESPOND", 4))
        Me.Close()
    End Sub

End Class
