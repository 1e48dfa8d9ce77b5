' My.Resources with the members this part uses; its .resx is not in the tree (blank placeholder
' embedded as "DmsSales.Resources" by DmsSales.vbproj), so the images are Nothing.
Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("DmsSales.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property statistical_16x16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("statistical_16x16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property statistical_32x32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("statistical_32x32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
