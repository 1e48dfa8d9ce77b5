' A DevExpress label that ignores its own back and fore colour settings and follows the default
' look and feel; FlatStyle, ImageAlign and TextAlign are plain stored properties.
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Design
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors.Drawing
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing


Public Class DmsLabel
    Inherits DevExpress.XtraEditors.LabelControl

#Region "User Defined Properties"

    Public Property FlatStyle() As FlatStyle
    Public Property ImageAlign() As String
    Public Property TextAlign() As String

#End Region

#Region "Constructor"

    Public Sub New()
        MyBase.New()
        ' With both Use flags off, any BackColor or ForeColor set on Appearance is ignored.
        MyBase.Appearance.Options.UseBackColor = False
        MyBase.Appearance.Options.UseForeColor = False

        MyBase.LookAndFeel.UseDefaultLookAndFeel = True

    End Sub

#End Region

End Class
