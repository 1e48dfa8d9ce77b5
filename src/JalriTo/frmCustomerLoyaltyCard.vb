Imports TalvoTia
Imports System.ComponentModel
Imports DorleVo
Public Class frmCustomerLoyaltyCard

    ''' <summary>
    ''' Loads the customer's loyalty card record when the form is built, so the Closing handler can
    ''' write the same record back.
    ''' </summary>
    Public Sub New(ByVal CustomerId As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        dms.CreateRecordOnly("LoyaltyCard")
        dms.CreateRecordOnly("tmp")
        ' The customer id goes into field 1 of a scratch "tmp" record, which is the argument to
        ' the GET program; its result becomes the "LoyaltyCard" record.
        dms.set_data("tmp", 1, 0, 0, CustomerId)
        dms.set_record("LoyaltyCard", dms.CallProg("WIN.CUSTOMER.LOYALTYCARD.GET", dms.get_record("tmp")))
    End Sub

    Private Sub frmCustomerLoyaltyCard_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub frmCustomerLoyaltyCard_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        Try
            ' Before saving, field 4 is set to the current user's branch number.
            dms.set_data("LoyaltyCard", 4, 0, 0, CStr(TalvoTia.frmDmsBase.dmsuser.BranchNo))

            ' The save runs on every close; any error is only logged, and the close still goes
            ' ahead because e.Cancel is never set.
            dms.CallProg("WIN.CUSTOMER.LOYALTYCARD.SET", dms.get_record("LoyaltyCard"))
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerLoyaltyCard.frmCustomerLoyaltyCard_Closing - Error: " & ex.Message, Nothing)
        End Try

    End Sub
End Class
