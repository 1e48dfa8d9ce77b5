' The part's My.Resources: only the images its forms use (FrmPartsSales.7.Designer.vb). The .resx is not in
' the tree; the project embeds the blank resource set under DmsParts.Resources, so each image is Nothing.
Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Public Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Public ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("DmsParts.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Public Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        Public ReadOnly Property saveandclose_16x16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("saveandclose_16x16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property saveandclose_32x32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("saveandclose_32x32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property cancel_16x16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cancel_16x16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property cancel_32x32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cancel_32x32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property showtestreport_16x16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("showtestreport_16x16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property showtestreport_32x32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("showtestreport_32x32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property showtestreport_16x161() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("showtestreport_16x161", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property showtestreport_32x321() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("showtestreport_32x321", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
