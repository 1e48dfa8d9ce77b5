' Holds the state of an asset-maintenance form built on frmDmsBase: the names of two remote calls,
' a branch list, a default fuel type, and the fields for its reports, buttons, labels, text boxes,
' lookups and tab pages. The class is declared Partial, so these fields merge with every other
' declaration of the same class into one type. Each WithEvents field holds Nothing until it is
' assigned. Once assigned, its events reach any handler that names it in a Handles clause. No
' methods are declared here, so no call order is imposed.
Imports TalvoTia
Imports DorleVo
Imports JalriTo
Imports MinoZa
Imports PrilaTec
Imports DmsObjects
Imports Navigator.Core.Common

Partial Public Class frmDmsAssetsMaintainAsset
    Inherits TalvoTia.frmDmsBase

#Region "Variables"

#Region "RPC Names"

    ''' <summary>
    ''' Remote call names kept as constants so each string is written once; the two differ only in
    ''' their final segment.
    ''' </summary>
    Private Const _RPCGET As String = "WIN.ASSETS.GET"
    Private Const _RPCSET As String = "WIN.ASSETS.SET"

#End Region


    ''' <summary>
    ''' Private and not WithEvents, so no Handles clause can bind to this list's events.
    ''' </summary>
    Private _brList As AssetsBranchList

#Region "Reports"

    ''' <summary>
    ''' Because these are WithEvents, reassigning a report field detaches handlers from the old
    ''' object and attaches them to the new one.
    ''' </summary>
    Friend WithEvents rptFin As DmsReport
    Friend WithEvents rptHistory As DmsReport
    Friend WithEvents DmsRptRfl As DmsReport
    Friend WithEvents rptMaintenanceBudget As DmsReport
    Friend WithEvents rptDepreciation As DmsReport
    Friend WithEvents rptInterest As DmsReport
    Friend WithEvents rptOutstandingPo As DmsReport
    Friend WithEvents rptIncome As DmsReport
    Friend WithEvents rptRecharges As DmsReport

#End Region
#Region "Fleet stuff"

    Friend WithEvents btnManualRecharge As DmsButton
    Friend WithEvents Label61 As DmsLabel
    Friend WithEvents DmsCheckBox2 As DmsCheckBox
    Friend WithEvents DmsAccountList4 As DmsAccountList
    Friend WithEvents DmsAccountList3 As DmsAccountList

#End Region
    ''' <summary>
    ''' Single-character fuel type code; as a Private Const its value is fixed when the class is
    ''' built.
    ''' </summary>
    Private Const _defaultFuelType As String = "D"

#End Region

    ''' <summary>
    ''' Disposing this container also disposes every component added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these controls directly.
    ''' </summary>
    Friend WithEvents dmsTxtFleetNo As DorleVo.DmsTextBox
    Friend WithEvents lbl As DorleVo.DmsLabel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents dmsModel As DorleVo.DmsModel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtVrm As DorleVo.DmsTextBox
    Friend WithEvents dmsBtnVrm As DorleVo.DmsButton
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtChassis As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtEngNo As DorleVo.DmsTextBox
    Friend WithEvents dmsTxtRadioCode As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtKey2 As DorleVo.DmsTextBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtKey1 As DorleVo.DmsTextBox
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtTyreDets As DorleVo.DmsTextBox
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents dmsLuClock As DorleVo.DmsLookup
    Friend WithEvents dmsLuGroup As DorleVo.DmsLookup
    ''' <summary>
    ''' Tab control whose pages are DevExpress XtraTabPage objects, not standard WinForms tab pages.
    ''' </summary>
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents TabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label18 As DorleVo.DmsLabel
    Friend WithEvents Label19 As DorleVo.DmsLabel
    Friend WithEvents Label20 As DorleVo.DmsLabel
    Friend WithEvents Label22 As DorleVo.DmsLabel
    Friend WithEvents Label23 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents GroupBox4 As DorleVo.DmsGroupControl
    Friend WithEvents dmsTxtBranch As DorleVo.DmsTextBox
    Friend WithEvents Label21 As DorleVo.DmsLabel
    Friend WithEvents Label24 As DorleVo.DmsLabel
    Friend WithEvents Label25 As DorleVo.DmsLabel
    Friend WithEvents Label26 As DorleVo.DmsLabel
    Friend WithEvents Label30 As DorleVo.DmsLabel
    Friend WithEvents Label50 As DorleVo.DmsLabel
    Friend WithEvents Label52 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox25 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox28 As DorleVo.DmsTextBox
    Friend WithEvents DmsButton3 As DorleVo.DmsButton

End Class
