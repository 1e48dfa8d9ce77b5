''' <summary>
''' Dialog for editing one endorsement. Five string properties read and write slots 1 to 5 of the
''' "Endorsement" entry in dms.data directly, without touching any control on the form. Points and
''' Fine normalise numeric text on write; Code, Date and Ban store text as given. The OK and Cancel
''' buttons set the matching DialogResult and close the form.
''' </summary>
Public Class frmHireEndorsement
    Inherits TalvoTia.frmDmsBase

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Setting DialogResult before Close lets a ShowDialog caller tell Cancel from OK.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Public Property Code() As String
        Get
            Return dms.data("Endorsement", 1, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.data("Endorsement", 1, 0, 0) = Value
        End Set
    End Property
    ''' <summary>
    ''' Date is bracketed because it is a reserved word in Visual Basic, and its value is stored as
    ''' unchecked text.
    ''' </summary>
    Public Property [Date]() As String
        Get
            Return dms.data("Endorsement", 2, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.data("Endorsement", 2, 0, 0) = Value
        End Set
    End Property
    Public Property Points() As String
        Get
            Return dms.data("Endorsement", 3, 0, 0)
        End Get
        Set(ByVal Value As String)
            ' Empty text is stored as empty; other text must be numeric and is stored unrounded.
            If String.IsNullOrEmpty(Trim(Value)) Then
                dms.data("Endorsement", 3, 0, 0) = ""
            Else
                ' The CDec then CStr round trip rewrites the text, e.g. "007" is stored as "7".
                dms.data("Endorsement", 3, 0, 0) = CStr(CDec(Value))
            End If
        End Set
    End Property
    Public Property Fine() As String
        Get
            Return dms.data("Endorsement", 4, 0, 0)
        End Get
        Set(ByVal Value As String)
            ' Empty text is stored as empty; CDec throws on non-numeric text.
            If String.IsNullOrEmpty(Trim(Value)) Then
                dms.data("Endorsement", 4, 0, 0) = ""
            Else
                ' Non-numeric text throws before the assignment, so the earlier value in slot 4
                ' stays.
                dms.data("Endorsement", 4, 0, 0) = CStr(CDec(Value))
            End If
        End Set
    End Property
    Public Property Ban() As String
        Get
            Return dms.data("Endorsement", 5, 0, 0)
        End Get
        Set(ByVal Value As String)
            ' Unlike Points and Fine, Ban gets no numeric check or trimming.
            dms.data("Endorsement", 5, 0, 0) = Value
        End Set
    End Property
End Class
