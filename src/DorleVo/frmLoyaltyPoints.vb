' A dialog that finds a customer by loyalty card and lets the user allocate or redeem points. The
' caller reads CustomerId, LoyaltyPointsAllocated, LoyaltyPointsRedeemed and loyaltyDiscountAmount
' after it closes with OK. Search enables the allocate and redeem buttons on a match and disables
' them otherwise, and redemption checks against the customer record that search stores. A nonzero
' available count given to the constructor becomes the allocation, and manual allocation is
' hidden.
Imports DorleVo.clsDmsData

Public Class frmLoyaltyPoints
    ''' <summary>
    ''' Nonzero means the caller presets the points; they become the allocation on a successful
    ''' search, and the allocate button stays hidden.
    ''' </summary>
    Private _LoyaltyPointsAvailable As Integer
    Sub New(LoyaltyPointsAvailable As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _LoyaltyPointsAvailable = LoyaltyPointsAvailable
    End Sub


    Private Sub frmLoyaltyPoints_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If _LoyaltyPointsAvailable <> 0 Then
            btnAllocatePoints.Visible = False
        End If
    End Sub

    Private Sub btnAllocatePoints_Click(sender As Object, e As EventArgs) Handles btnAllocatePoints.Click
        Try
            ' An InputBox reply that cannot convert to Integer throws and is swallowed, so the
            ' previous allocation stays unchanged.
            _LoyaltyPointsAllocated = dms.InputBox("Points to Allocate", "Allocate Points", "")
        Catch ex As Exception

        End Try
    End Sub

    Private _CustomerId As String
    Public ReadOnly Property CustomerId() As String
        Get
            Return _CustomerId
        End Get
    End Property


    Private _LoyaltyPointsAllocated As Integer
    Public ReadOnly Property LoyaltyPointsAllocated() As Integer
        Get
            Return _LoyaltyPointsAllocated
        End Get
    End Property

    Private _LoyaltyPointsRedeemed As Integer
    Public ReadOnly Property LoyaltyPointsRedeemed() As Integer
        Get
            Return _LoyaltyPointsRedeemed
        End Get
    End Property

    ''' <summary>
    ''' Reads field 1 of the Redemption record that btnRedeem_Click fills; any failure gives 0.
    ''' </summary>
    Public ReadOnly Property loyaltyDiscountAmount() As Integer
        Get
            Dim DiscountAmount As Integer

            Try
                DiscountAmount = dms.datanumeric("Redemption", 1)
            Catch
                DiscountAmount = 0
            End Try

            Return DiscountAmount
        End Get
    End Property

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Try
            If dms.Data("LoyaltyCard") = "" Then Exit Sub
            dms.CreateRecordOnly("Customer")
            dms.Record("Customer") = dms.CallProg("WIN.CUSTOMER.SEARCH.LOYALTY.CARD", dms.Record("LoyaltyCard"))
            ' Field 1 of the reply equal to "1" marks a match, and field 2 carries the customer
            ' id.
            If dms.Data("Customer") = "1" Then
                _CustomerId = dms.Data("Customer", 2)
                Me.AcceptButton = btnClose
                btnAllocatePoints.Enabled = True
                btnRedeem.Enabled = True
                If _LoyaltyPointsAvailable <> 0 Then
                    _LoyaltyPointsAllocated = _LoyaltyPointsAvailable
                    btnAllocatePoints.Visible = False
                End If
            Else
                _CustomerId = Nothing
                btnAllocatePoints.Enabled = False
                btnRedeem.Enabled = False
            End If
        Catch ex As Exception
            LogError("frmLoyaltyPoints_btnSearch_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnRedeem_Click(sender As Object, e As EventArgs) Handles btnRedeem.Click
        Try
            _LoyaltyPointsRedeemed = dms.InputBox("Points to Redeem", "Redeem Points", "")
        Catch ex As Exception

        End Try

        ' Field 4 of the customer record is the limit; asking for more resets the redemption to
        ' zero, but the Redemption record below is still written.
        If _LoyaltyPointsRedeemed > dms.datanumeric("Customer", 4) Then
            DmsMsgbox("Not enough points available to be redeemed!", MsgBoxStyle.Exclamation, "Insufficient Points")
            _LoyaltyPointsRedeemed = 0
        End If

        dms.createrecord("LoyaltyRedemption", "PARAMETERS", "LOYALTY.POINTS", ReadAction.ReadRecord)
        dms.CreateRecordOnly("Redemption")
        Try
            ' Divides the points by field 2 of the LOYALTY.POINTS parameter record, so 500 points
            ' at 10 gives 50; any failure leaves Redemption as just created.
            dms.datamr2("Redemption") = _LoyaltyPointsRedeemed / dms.data("LoyaltyRedemption", 2)
        Catch
            'do nothing.
        End Try

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' OK tells the caller to read the properties above.
        DialogResult = DialogResult.OK
        Close()
    End Sub
End Class
