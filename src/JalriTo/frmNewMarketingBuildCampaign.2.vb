' The form's load path fills a selection tree with user-defined fields grouped by section.
' Customer fields go under a new top-level "User Defined" node, and vehicle fields go under a
' "User Defined" child of the tree's second root node; controls are then refreshed. Each
' population opens a named record set through dms and counts its rows. Each row becomes a leaf
' tagged with its row number, placed under a section node that is either found by tag or created.
' Errors are caught and logged, so a failure can leave the tree only partly built.
Option Explicit On

Imports System.Windows.Forms

Imports Stimulsoft.Report

Imports DorleVo.clsDmsData


Partial Public Class frmNewMarketingBuildCampaign
    Inherits TalvoTia.frmDmsBase

#Region "Form Procedure"

    ''' <summary>
    ''' The message is shown only when both dmsuser and the user's Diag object exist; otherwise it
    ''' is silently dropped.
    ''' </summary>
    Private Sub Diagnostics(ByVal Text As String)
        Try

            If Not IsNothing(dmsuser) Then
                If Not IsNothing(DmsObjects.User.Diag) Then
                    DmsObjects.User.Diag.ShowMsg(Text)
                End If
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Diagnostics - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region


#Region "Form Events"

    Private Sub frmNewMarketingBuildCampaign_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            WriteDiagnostics("frmMarketingBuildCampaign_Load: Invoking frmMarketingBuildCampaign.PopulateUserDefined()...", Nothing)
            ' Must run before PopulateSelection, because it also triggers the vehicle population,
            ' which indexes treeSelection.Nodes(1) and so needs at least two root nodes present.
            PopulateUserDefined()

            WriteDiagnostics("frmMarketingBuildCampaign_Load: Invoking frmMarketingBuildCampaign.PopulateSelection selection fields...", Nothing)
            PopulateSelection()

            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.frmMarketingBuildCampaign_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub


#End Region


#Region "Populations"

    Private Sub PopulateUserDefined()
        Try
            Dim i As Integer
            Dim count As Integer
            Dim n As TreeNode
            Dim n1 As TreeNode
            Dim n2 As TreeNode
            Dim section As String
            Dim found As Boolean

            dms.createrecord("UserDefined", "PARAMETERS", "CUSTOMER.USER.DEFINED.FIELDS", ReadAction.GreaterEqual)
            ' Rows are read from 1 to count; a count of zero leaves only the empty Default
            ' section.
            count = dms.Dcount("UserDefined", 1, 0)
            n1 = treeSelection.Nodes.Add("User Defined")

            ' Default is created up front, so it always comes first and receives rows whose
            ' section, field 5, is blank.
            n = New TreeNode
            n.Tag = "Default"
            n.Text = "Default"
            n1.Nodes.Add(n)

            Diagnostics("Loading " & count & " user field(s)...")
            For i = 1 To count
                section = dms.get_data("UserDefined", 5, i, 0)
                If section = "" Then
                    section = "Default"
                End If

                found = False
                ' n is reused as the loop variable. After Exit For it stays on the matching
                ' section node, which receives the leaf below. The empty Catch skips any node
                ' whose Tag comparison fails.
                For Each n In n1.Nodes
                    Try
                        If n.Tag = section Then
                            found = True
                            Exit For
                        End If
                    Catch ex As Exception
                    End Try
                Next

                ' For example, sections "", "Service" and "" place rows 1 and 3 under Default and
                ' row 2 under a newly created Service node.
                If Not found Then
                    n = New TreeNode
                    n.Tag = section
                    n.Text = section
                    n1.Nodes.Add(n)
                End If

                n2 = New TreeNode
                ' The tag holds the row number rather than the field name, so a selected leaf maps
                ' straight back to its row in the record set.
                n2.Tag = i
                n2.Text = dms.get_data("UserDefined", 1, i, 0)
                n.Nodes.Add(n2)
            Next

            ' Load vehicle user defined
            PopulateVehicleUserDefined()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.PopulateUserDefined - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub PopulateVehicleUserDefined()
        Try
            Dim i As Integer
            Dim count As Integer
            Dim n As TreeNode
            Dim n1 As TreeNode
            Dim n2 As TreeNode
            Dim section As String
            Dim found As Boolean

            dms.createrecord("VehicleUserDefined", "PARAMETERS", "WIN.VEHICLE.ID.NUMBERS", ReadAction.GreaterEqual)
            count = dms.Dcount("VehicleUserDefined", 1, 0)
            ' Throws if the tree has fewer than two root nodes; the exception is caught below and
            ' nothing vehicle-related is added.
            n1 = treeSelection.Nodes(1).Nodes.Add("User Defined")

            n = New TreeNode
            n.Tag = "Default"
            n.Text = "Default"
            n1.Nodes.Add(n)

            Diagnostics("Populating user defined vehicle fields...")
            For i = 1 To count
                section = dms.get_data("VehicleUserDefined", 5, i, 0)
                If section = "" Then
                    section = "Default"
                End If

                found = False
                For Each n In n1.Nodes
                    Try
                        If n.Tag = section Then
                            found = True
                            Exit For
                        End If
                    Catch ex As Exception
                    End Try
                Next

                If Not found Then
                    n = New TreeNode
                    n.Tag = section
                    n.Text = section
                    n1.Nodes.Add(n)
                End If

                n2 = New TreeNode
                n2.Tag = i
                n2.Text = dms.get_data("VehicleUserDefined", 1, i, 0)
                n.Nodes.Add(n2)
            Next

            Diagnostics("Loaded " & count & " vehicle field(s)")

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.PopulateVehicleUserDefined - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Any text that Integer.Parse rejects, such as "abc", an empty string or "99999999999" (which
    ''' overflows), yields 0 instead of an exception; "12" yields 12.
    ''' </summary>
    Private Function GetInt(ByVal Val As String) As Integer
        GetInt = 0
        Try
            GetInt = Integer.Parse(Val)
        Catch ex As Exception
        End Try
    End Function

#End Region

End Class
