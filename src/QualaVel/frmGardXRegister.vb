Public Class frmGardXRegister

    Private _CustomerId As String
    Private _StockNo As String
    Private _IsBusiness As Boolean

    Public Sub New(ByVal custId As String, ByVal stockNo As String)
        Me.InitializeComponent()
        _CustomerId = custId
        _StockNo = stockNo
    End Sub

    Private Sub frmGardXRegister_Load(sender As Object, e As EventArgs) Handles Me.Load
        CreateRecords()
    End Sub

    ''' <summary>
    ''' GardX field numbers match the Amc of the controls with RecordName "GardX" (13 is txtYear).
    ''' Fields 18 and 19, the combo boxes, are not set here.
    ''' </summary>
    Private Sub CreateRecords()
        Try
            'Customer
            dms.CreateRecordOnly("Customer")
            dms.set_data("Customer", 1, 0, 0, _CustomerId)
            ' The key goes in field 1 before the call, and the returned record replaces the one
            ' sent. Address and Vehicle follow the same pattern.
            dms.set_record("Customer", dms.CallProg("WIN.CHECK.CUSTOMER.TYPE", dms.get_record("Customer")))
            ' Field 1 now holds the type returned by WIN.CHECK.CUSTOMER.TYPE. Any value other than
            ' "62" or "66" leaves that returned record in place, the company fields visible and
            ' _IsBusiness False.
            Select Case dms.get_data("Customer", 1, 0, 0)
                Case "62"
                    dms.createrecord("PersonalRec", "CUSTOMERS", _CustomerId, DorleVo.clsDmsData.ReadAction.Read)
                    dms.set_record("Customer", dms.get_record("PersonalRec"))
                    Me.lblCompanyName.Visible = False
                    Me.txtCompanyName.Visible = False
                    _IsBusiness = False
                Case "66"
                    dms.createrecord("BusinessRec", "CUSTOMERS.BUSINESS", _CustomerId, DorleVo.clsDmsData.ReadAction.Read)
                    dms.set_record("Customer", dms.get_record("BusinessRec"))
                    _IsBusiness = True
            End Select
            'Address
            dms.CreateRecordOnly("Address")
            dms.set_data("Address", 1, 0, 0, _CustomerId)
            dms.set_record("Address", dms.CallProg("WIN.CUSTOMER.ADDRESS", dms.get_record("Address")))
            'Stock
            dms.CreateRecordOnly("Vehicle")
            dms.set_data("Vehicle", 1, 0, 0, _StockNo)
            dms.set_record("Vehicle", dms.CallProg("WIN.VEHICLE.DETAILS", dms.get_record("Vehicle")))
            'GardX
            dms.CreateRecordOnly("GardX")
            ' This runs after the Customer record was replaced with the business record, so it
            ' reads field 1 of that record. For other customers field 1 is not set.
            If _IsBusiness Then dms.set_data("GardX", 1, 0, 0, dms.get_data("Customer", 1, 0, 0)) 'Company name
            dms.set_data("GardX", 2, 0, 0, dms.get_data("Customer", 1, 2, 0)) 'First Name
            dms.set_data("GardX", 3, 0, 0, dms.get_data("Customer", 1, 3, 0)) 'Last Name
            dms.set_data("GardX", 4, 0, 0, dms.get_data("Address", 2, 1, 0)) 'Address Line 1
            dms.set_data("GardX", 5, 0, 0, dms.get_data("Address", 2, 2, 0)) 'Address Line 2
            dms.set_data("GardX", 6, 0, 0, "") 'Address Line 3
            dms.set_data("GardX", 7, 0, 0, dms.get_data("Address", 2, 3, 0)) 'City
            dms.set_data("GardX", 8, 0, 0, dms.get_data("Address", 3, 0, 0)) 'Postcode
            dms.set_data("GardX", 9, 0, 0, dms.get_data("Vehicle", 239, 0, 0)) 'MMA Make
            dms.set_data("GardX", 10, 0, 0, dms.get_data("Vehicle", 240, 0, 0)) 'MMA Model
            dms.set_data("GardX", 11, 0, 0, dms.get_data("Vehicle", 8, 0, 0)) 'Vehicle Vin
            dms.set_data("GardX", 12, 0, 0, dms.get_data("Vehicle", 241, 0, 0)) 'CC
            dms.set_data("GardX", 13, 0, 0, dms.get_data("Vehicle", 227, 0, 0))
            dms.set_data("GardX", 14, 0, 0, dms.get_data("Vehicle", 7, 0, 0)) 'Reg Date
            dms.set_data("GardX", 15, 0, 0, dms.get_data("Vehicle", 27, 1, 0)) 'vehicle delivery date
            dms.set_data("GardX", 16, 0, 0, dms.get_data("Vehicle", 49, 0, 0)) 'Mileage
            dms.set_data("GardX", 17, 0, 0, dms.get_data("Vehicle", 30, 0, 0)) 'Vehicle Value (Purchase Price)
            dms.set_data("GardX", 20, 0, 0, "") 'Product Name
            dms.set_data("GardX", 21, 0, 0, "") 'Purchase Initiated
            dms.set_data("GardX", 22, 0, 0, "") 'Sales Date
            dms.set_data("GardX", 23, 0, 0, "") 'Start Date
            dms.set_data("GardX", 24, 0, 0, "") 'Term
            dms.set_data("GardX", 25, 0, 0, "") 'Claim Limit
            dms.set_data("GardX", 26, 0, 0, "") 'Retail Price
        Catch ex As Exception
            ' The error is shown and registration is disabled; the form still loads with whatever
            ' fields were set before the failure.
            clsDmsData.DmsMsgbox("Error creating record for customer: " & _CustomerId & ". Please try again and if issue persists contact Navigator Helpdesk", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Nothing)
            Me.btnRegister.Enabled = False
        End Try

    End Sub

    Private Sub RegisterGardX()
        Try
            dms.set_record("GardX", dms.CallProg("WIN.GARDX.REGISTRATION", dms.get_record("GardX")))
            ' Field 2 of the returned record is shown whatever the outcome.
            clsDmsData.DmsMsgbox(dms.get_data("GardX", 2, 0, 0), MsgBoxStyle.Information, Nothing)
        Catch ex As Exception
            clsDmsData.DmsMsgbox("Error building GardX record for customer: " & _CustomerId & ". Please try again and if issue persists contact Navigator Helpdesk", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Nothing)
            Throw
        End Try

    End Sub

    Private Sub btnRegister_Click(sender As Object, e As EventArgs) Handles btnRegister.Click
        Try
            RegisterGardX()
        Catch ex As Exception
            ' RegisterGardX has already shown the error.
            Exit Sub
        End Try
        ' The registration call replaces the GardX record. Field 1 "1" means registered; any other
        ' value keeps the form open and shows field 2. If the call failed, the handler has
        ' already returned above.
        If dms.get_data("GardX", 1, 0, 0) = "1" Then
            'successfully registered customer
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Else
            'customer already registed
            clsDmsData.DmsMsgbox(dms.get_data("GardX", 2, 0, 0), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Nothing)
        End If
    End Sub
End Class
