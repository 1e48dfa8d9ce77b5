' Prepares a technician's clock-off for one job. The constructor sends the job number to a server
' program and keeps the returned job card. It checks that the card has a job number and a first
' technician entry. It then sets the switch-jobs button's visibility and shows the card's repair
' count. Finally it builds a ClockOff record, held in the dms store, from the card, the technician
' number and the user's branch.
Imports DorleVo.clsDmsData
Imports DorleVo
Imports System.ComponentModel
Imports DmsManufacturerInterfaces


Partial Public Class frmTechniciansClockOffJob
    Inherits TalvoTia.frmDmsBase


    ''' <summary>
    ''' Set only in the constructor, when a check on the loaded job card fails; the form is still
    ''' built either way.
    ''' </summary>
    Private ReadOnly _Exit As Boolean
    Private _ValetersScreen As Boolean

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnServHistory As DorleVo.DmsButton
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DmsCheckBox7 As DorleVo.DmsCheckBox
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox6 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox5 As DorleVo.DmsCheckBox

    Private ReadOnly _job As New DmsJobList


    Sub New(ByVal JobNo As String, ByVal TechNo As String, Optional ByVal Valeter As Boolean = False)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        Call dms.CreateRecordOnly("Jobcard")
        Call dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = JobNo
        ' The job number goes in field 1 of a scratch record, and the record the program returns
        ' replaces Jobcard.
        dms.set_record("Jobcard", dms.CallProg("WIN.WORKS.SCREEN.DATA", dms.get_record("tmp")))

        ' Both checks run, so a job failing both shows two messages.
        If dms.data("Jobcard", 47, 0, 0) = "" Then
            DmsMsgbox("Invalid Job!", MsgBoxStyle.Exclamation, "Clock Off Job")
            _Exit = True
        End If
        If dms.data("Jobcard", 97, 1, 0) = "" Then
            DmsMsgbox("Job does not have a technician on!", MsgBoxStyle.Exclamation, "Clock Off Job")
            _Exit = True
        End If

        ' The switch-jobs button shows only when locate returns a positive position for "W" in
        ' field 87.
        Dim valid As Integer = dms.locate("JobCard", "W", 87, 0)
        If valid > 0 Then
            btnSwitchJobs.Visible = True
        Else
            btnSwitchJobs.Visible = False
        End If

        Dim repairs As Integer
        repairs = dms.Dcount("Jobcard", 66, 0)
        DmsTextBox10.Vmc = repairs
        DmsTextBox10.Refresh()

        Call dms.CreateRecordOnly("ClockOff")
        ' Takes the job number as read from the loaded card, not the JobNo argument.
        dms.data("ClockOff", 2, 2, 0) = dms.data("Jobcard", 47, 0, 0)
        dms.data("ClockOff", 2, 1, 0) = TechNo
        dms.data("ClockOff", 13, 0, 0) = dmsuser.BranchNo
        dms.data("ClockOff", 4, 0, 0) = 6

        _ValetersScreen = Valeter

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub


End Class
