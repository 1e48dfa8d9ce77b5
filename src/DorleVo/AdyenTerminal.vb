''' <summary>
''' Runs a card payment on a terminal and returns the result. The constructor stores the terminal
''' id, the amount in minor units, the reference and the branch. MakePayment writes these into a
''' fresh ADYEN.DATA record and sends it to a server program. It then takes field 2 of the reply as
''' a request id, passes the ids to a modal form, and returns that form's respond list.
''' </summary>
Public Class AdyenTerminal
    Private AdyenTerm As String = ""
    Private Amount As Integer
    Private RefId As String = ""
    Private BranchNum As Integer
    Private _dms As clsDmsData
    Sub New(edyterm As String, amnt As Integer, Reference As String, brNum As Integer)
        AdyenTerm = edyterm
        Amount = amnt
        RefId = Reference
        BranchNum = brNum
        _dms = New clsDmsData()
        BranchNum = brNum
    End Sub
    Public Function MakePayment() As List(Of String)
        Dim lstResp As New List(Of String)
        _dms.CreateRecordOnly("ADYEN.DATA")
        _dms.data("ADYEN.DATA", 1, 0, 0) = AdyenTerm
        ' VB's / gives floating division, so an amount of 1999 is sent as 19.99.
        _dms.data("ADYEN.DATA", 2, 0, 0) = Amount / 100
        _dms.data("ADYEN.DATA", 3, 0, 0) = RefId
        _dms.data("ADYEN.DATA", 4, 0, 0) = BranchNum
        _dms.Record("ADYEN.DATA") = _dms.CallProg("WIN.ADYEN.TERMINAL.PAYMENT.REQUEST", _dms.Record("ADYEN.DATA"))
        ' After the call the record holds the server's reply, so field 2 is read as the request
        ' id, not the amount.
        Dim reqId As String = _dms.data("ADYEN.DATA", 2, 0, 0)
        Using frmAdyen As frmAdyenMessageBox = New frmAdyenMessageBox()
            frmAdyen.reqId = reqId
            frmAdyen.refId = RefId
            frmAdyen.poiid = AdyenTerm
            frmAdyen.brID = BranchNum
            frmAdyen.ShowDialog()
            lstResp = frmAdyen.respond
        End Using
        Return lstResp
    End Function

End Class
