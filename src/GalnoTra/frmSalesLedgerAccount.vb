' Declares one part of a partial form class derived from frmDmsBase: WithEvents control fields for
' a tabbed layout with details, terms and transactions pages, plus buttons, labels, a checkbox, a
' combo box and a text box. It also holds a few private state fields. WithEvents lets handlers
' attach to these controls through Handles clauses. Dispose releases the components container
' before handing off to the base class.
Imports DevExpress.Utils
Imports DevExpress.Data.Helpers
Imports DmsObjects
Imports TalvoTia
Imports System.ComponentModel
Imports DorleVo
Imports DevExpress.XtraBars
Imports System.Data.SqlClient
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports DevExpress.Spreadsheet
Imports JalriTo
Imports DevExpress.XtraEditors.Repository
Imports Navigator.Packages.Authentication.Oauth2
Imports Navigator.Plugins.Win.Hmrc
Imports DevExpress.XtraTreeList.Columns
Imports GalnoTra.SalesLedgerCustomer
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Navigator.Plugins.Win.Hmrc.Vat
Imports Navigator.Packages.Ihtml
Imports System.Runtime.CompilerServices
Imports DevExpress.XtraEditors

Partial Friend Class frmSalesLedgerAccount
    Inherits TalvoTia.frmDmsBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsAccountList1 As DorleVo.DmsAccountList
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabDetails As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabTerms As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabTransactions As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents btnEmailInvoices As DorleVo.DmsButton
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents BtnMListRemove As DorleVo.DmsButton
    Friend WithEvents BtnMListAdd As DorleVo.DmsButton
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CbxMList As System.Windows.Forms.ComboBox
    Friend WithEvents lblDDR As DorleVo.DmsLabel
    Friend WithEvents txtDDR As DorleVo.DmsTextBox

    Private _salesLedgerCustomer As SalesLedgerCustomer
    ''' <summary>
    ''' This Integer starts at zero until code assigns it.
    ''' </summary>
    Private _currentRow As Integer
    Private SMIndex As String
    ''' <summary>
    ''' A class-level Dim is Private, and this list stays Nothing until code creates one.
    ''' </summary>
    Dim SMs As List(Of String)

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, not from the finalizer
        ' path, where disposing is False. AndAlso skips the Nothing check's right side when
        ' disposing is False.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on both paths, so base-class cleanup happens even when components was never
        ' created.
        MyBase.Dispose(disposing)
    End Sub

End Class
