' Lets the user pick a bank. When shown, the form creates a Bank record in its data store and
' points the lookup at the company's bank list. The Bank property reads and writes that record's
' value, which the caller can use after OK closes the form.
Imports System
Imports DorleVo
Imports TalvoTia
Imports Extensions
Imports Navigator.Core.Common

Public Class frmChooseCashBook
    Inherits TalvoTia.frmDmsBase

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    Private Sub frmChooseCashBook_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown

        Try

            dms.CreateRecordOnly("Bank")
            DmsLookup1.LookupItemName = "MULTIPLE.BANKS." + TalvoTia.frmDmsBase.dmsuser.CompanyNo

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmChooseCashBook_Load() - Error: " & ex.Message, Nothing)
        End Try

    End Sub

#Region "Properties"

    Public Property Bank() As String
        Get
            Return Me.dms.datanumeric("Bank", 1, 0, 0)
        End Get
        Set(ByVal Value As String)
            ' CLng throws on text that is not numeric, so callers must pass a number string.
            Me.dms.datanumeric("Bank", 1, 0, 0) = CLng(Value)
        End Set
    End Property

#End Region

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub
End Class
