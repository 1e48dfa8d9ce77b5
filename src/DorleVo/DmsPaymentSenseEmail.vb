' Builds a payment link for a job or vehicle document by filling a record and passing it to a
' server program. Construct with the document ID, branch and type code, optionally set
' AmountToPay, then call GenerateEmailLink. It checks the licence, validates the inputs, fills the
' "emaillink" record, and reads the link back from the "tmpemail" reply.
Imports System.Text
Imports System.ComponentModel

Public Class DmsPaymentSenseEmail
    Private _dms As clsDmsData
    Private _id As String
    Private _br As Integer
    Private _documenteType As Integer
    Private _amount As Integer

    ''' <summary>
    ''' Code 1 gives "JOB", 2 gives "VEHICLE", anything else an empty string, which CheckErrors
    ''' treats as undefined.
    ''' </summary>
    Private ReadOnly Property DocumenteType(ByVal docTypId) As String
        Get

            Select Case docTypId
                Case 1
                    Return "JOB"

                Case 2
                    Return "VEHICLE"

                Case Else
                    Return ""

            End Select

        End Get
    End Property


    Public Property AmountToPay() As Integer
        Get
            Return _amount
        End Get
        Set(ByVal value As Integer)
            _amount = value
        End Set
    End Property

    Public Sub New(ByVal documentID As String, ByVal branch As Integer, ByVal documenteType As Integer)

        _id = documentID
        _br = branch
        _documenteType = documenteType
        _dms = New clsDmsData
    End Sub

    ''' <summary>
    ''' Returns the first failing message in the order type, ID, branch, or "OK" when all pass.
    ''' </summary>
    Private Function CheckErrors() As String
        If DocumenteType(_documenteType) = "" Then
            Return "Not deffine documente type."
        End If
        If _id = "" Then
            Return "Not deffine documente ID."
        End If
        If _br = 0 Then
            Return "Not deffine branch."
        End If
        Return "OK"
    End Function

    Public Function GenerateEmailLink() As String
        Dim returnMsg As String
        Dim TransactionId As String = ""

        ' Without the licence the result is an empty string, the same as a failed server reply.
        If _dms.hasLicence("PAYLINK") = False Then
            Return ""
        End If

        If CheckErrors() <> "OK" Then
            returnMsg = CheckErrors()
            Return returnMsg
        End If

        _dms.CreateRecordOnly("emaillink")
        _dms.CreateRecordOnly("tmpemail")


        _dms.set_data("emaillink", 2, 0, 0, _documenteType)
        Dim currentDate As String = DateTime.Now.ToString("yyyyMMddHHmmss")
        ' For example, type 1 with ID "123" gives "JOB_123_" followed by the yyyyMMddHHmmss time,
        ' so calls within one second share an ID.
        TransactionId = DocumenteType(_documenteType) & "_" & _id & "_" & currentDate
        _dms.set_data("emaillink", 1, 0, 0, _id)
        _dms.set_data("emaillink", 4, 0, 0, _dms.GetDmsServerName)
        _dms.set_data("emaillink", 5, 0, 0, AmountToPay)
        _dms.set_data("emaillink", 6, 0, 0, TransactionId)
        _dms.set_data("emaillink", 7, 0, 0, _br)

        _dms.set_record("tmpemail", _dms.CallProg("WIN.CHECK.PAYMENT.LINK", _dms.get_record("emaillink")))

        Dim dmsServer As String = _dms.GetDmsServerName
        Dim g As New System.Text.StringBuilder(_dms.get_data("tmpemail", 3, 0, 0))

        ' An empty field 1 in the reply means failure; otherwise field 3 holds the link.
        If _dms.get_data("tmpemail", 1, 0, 0) = "" Then
            Return ""
        Else
            Return g.ToString
        End If
    End Function

End Class
