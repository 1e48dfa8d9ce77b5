' Declares two private Integer fields and no members that use them.
Partial Public Class clsFzg_Base

    Private mVehicleOrCaravan As Integer 'PKWWOMO
    Private mMotorhome_List As Integer


End Class
