Option Strict On
Option Explicit On

Imports DmsParts
Imports TalvoTia
Imports PrilaTec.JobCard
Imports JobCard_EBS


Imports DmsOneForm.DmsOneForm
Imports DevExpress.XtraEditors
Imports Navigator.Core.Common.Exceptions
Imports DevExpress.XtraBars
Imports DevExpress.Data.Mask
Imports DevExpress.XtraRichEdit.Fields.Expression
Imports DevExpress.XtraPrinting.Native.ExportOptionsPropertiesNames
Imports System.Deployment.Internal
Imports System.Web.Services
Imports System.Web.Services.Description
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports DevExpress.XtraRichEdit.Import.OpenXml
Imports System.Configuration.ConfigurationSettings
Imports System.Data.Odbc
Imports DevExpress.Pdf.Native.BouncyCastle.Math
Imports PelvaDex.CarCloudDAL.Models

Partial Public Class frmDmsOnly
    Inherits TalvoTia.frmDmsBase

    'Required by the Windows Form Designer

    ''' <summary>
    ''' Both flags start as False for every new instance of the form.
    ''' </summary>
    Private _newHpi As Boolean = False
    Private colSelect As Boolean = False


#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed objects are touched only when disposing is True; a False value means the call
        ' came from the finalizer, where other objects may already be gone.
        If disposing Then
            ' The container can still be Nothing at this point, and calling Dispose on it would
            ' throw.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' This runs whether or not disposing is True, so the base form always releases its own
        ' handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
