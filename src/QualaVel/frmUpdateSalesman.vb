' Dialog that keeps the caller's vehicle record in the base form's dms store under "Vehicle". The
' constructor stores it, the Vehicle property returns it, and the Update button only closes the
' form.
Option Strict On
Option Explicit On

Imports DorleVo
Imports PrideRel
Public Class frmUpdateSalesman
    Inherits TalvoTia.frmDmsBase


    Sub New(ByVal Vehicle As DynamicArray)
        MyBase.New()
        InitializeComponent()
        dms.CreateRecordOnly("Vehicle")
        dms.Record("Vehicle") = Vehicle
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmUpdateSalesman.btnUpdate_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public WriteOnly Property IsBusinessManager() As Boolean
        Set(ByVal value As Boolean)
            ' A False value leaves the lookup's Amc and Vmc unchanged, and only True sets them to
            ' 210 and 1.
            If value Then
                Me.DmsLookup1.Amc = 210
                Me.DmsLookup1.Vmc = 1
            End If
        End Set
    End Property


    Public ReadOnly Property Vehicle() As DynamicArray
        Get
            Return dms.Record("Vehicle")
        End Get
    End Property
End Class
