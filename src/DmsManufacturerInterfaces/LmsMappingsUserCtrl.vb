Public Class LmsMappingsUserCtrl
#Region "Public Constants"
    ''' <summary>
    ''' Fixed key text, the same on every call, so callers share one value.
    ''' </summary>
    Public Shared ReadOnly Property Mappings As String
        Get
            Return "LMSMAPPINGS"
        End Get
    End Property

#End Region

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub




End Class
