Partial Class frmVHCTemplateDesigner
    Inherits TalvoTia.frmDmsBase

    Private Property CurrentGroupIndex As Integer
        Get
            Dim result As Integer
            Dim data As String = dms.get_data("Template", 9, 0, 0)
            If String.IsNullOrEmpty(data) Then
                result = 0
            Else
                result = CInt(data)
            End If
            Return result
        End Get
        Set(value As Integer)
            dms.set_data("Template", 9, 0, 0, value.ToString())
        End Set
    End Property

    Private Property CurrentItemIndex As Integer
        Get
            Dim result As Integer
            Dim data As String = dms.get_data("Template", 7, 0, 0)
            If String.IsNullOrEmpty(data) Then
                result = 0
            Else
                result = CInt(data)
            End If
            Return result
        End Get
        Set(value As Integer)
            dms.set_data("Template", 7, 0, 0, value.ToString())
        End Set
    End Property

    Private Property CurrentCommentRow As Integer
        Get
            Dim result As Integer
            Dim data As String = dms.get_data("Template", 8, 0, 0)
            If String.IsNullOrEmpty(data) Then
                result = -1
            Else
                result = CInt(data)
            End If
            Return result
        End Get
        Set(value As Integer)
            dms.set_data("Template", 8, 0, 0, value.ToString())
        End Set
    End Property
End Class
