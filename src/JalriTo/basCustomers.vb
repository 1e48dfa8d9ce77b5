''' <summary>
''' Passes a customer ID straight to lpdmsmaster.ChangeCustomer, adding no logic.
''' </summary>
Module basCustomers


    Sub ChangeCustomer(ByVal CusIDNo As String)
        lpdmsmaster.ChangeCustomer(CusIDNo)
    End Sub

End Module
