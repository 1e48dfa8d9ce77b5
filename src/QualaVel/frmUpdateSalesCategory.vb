' Dialog that keeps the caller's vehicle record in the base form's dms store under the key
' "Vehicle". The constructor stores it, the Update button only closes the form, and the Vehicle
' property reads the record back from the same key.
Option Strict On
Option Explicit On

Imports DorleVo
Imports PrideRel
Public Class frmUpdateSalesCategory
    Inherits TalvoTia.frmDmsBase


    Sub New(ByVal Vehicle As DynamicArray)
        MyBase.New()
        InitializeComponent()
        ' Creates the "Vehicle" slot before the record is assigned, so the assignment and the
        ' Vehicle property use the same key.
        dms.CreateRecordOnly("Vehicle")
        dms.Record("Vehicle") = Vehicle


    End Sub

    Private Sub frmUpdateSalesman_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmUpdateSalesCategory.btnUpdate_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Public ReadOnly Property Vehicle() As DynamicArray
        Get
            Return dms.Record("Vehicle")
        End Get
    End Property
End Class
