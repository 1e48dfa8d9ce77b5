' Asks the program WIN.SALES.KPI.SCREEN which KPIs apply to the user's branch, then creates each
' named KPI form by reflection, passes it a setup string through its optional Setup method, and
' hosts and shows it inside this form.
Imports TalvoTia
Imports DmsObjects.DataObjects
Imports System.Reflection
Public Class frmSalesKpis
    Inherits TalvoTia.frmDmsBase

    Private _KpiForms As New List(Of Object)

    Private Sub frmSalesKpis_Load(sender As Object, e As EventArgs) Handles Me.Load
        populateKpis
    End Sub

    Private Sub populateKpis()
        dms.CreateRecordOnly("Setup")
        dms("Setup", 1, 0, 0) = "M"
        dms("Setup", 2, 0, 0) = frmDmsBase.dmsuser.BranchNo
        dms.CreateRecordOnly("KpiSetup")
        dms("KpiSetup", 1, 0, 0) = frmDmsBase.dmsuser.BranchNo
        ' The reply replaces KpiSetup: field 1 lists KPI type names, and fields 3 to 6 hold each
        ' one's settings at the same value position.
        dms.record("KpiSetup") = dms.CallProg("WIN.SALES.KPI.SCREEN", dms.record("KpiSetup"))

        Dim kpiCount = dms.Dcount("KpiSetup", 1)
        For r = 1 To kpiCount
            Dim kpiName = dms.data("KpiSetup", 1, r, 0)
            ' The name is looked up in this form's namespace; if no such type is found, Nothing is
            ' returned and that KPI is skipped.
            Dim obType As Type = Type.GetType(Me.GetType().Namespace & "." & kpiName)

            If obType IsNot Nothing Then

                dms.CreateRecordOnly("frmsetup")
                dms("frmSetup", 1, 0, 0) = dms.data("Setup", 1, 0, 0)
                dms("frmSetup", 2, 0, 0) = dms.data("Setup", 2, 0, 0)
                dms("frmSetup", 3, 0, 0) = dms.data("KpiSetup", 3, r, 0)
                dms("frmSetup", 4, 0, 0) = dms.data("KpiSetup", 4, r, 0)
                dms("frmSetup", 5, 0, 0) = dms.data("KpiSetup", 5, r, 0)
                dms("frmSetup", 6, 0, 0) = dms.data("KpiSetup", 6, r, 0)

                _KpiForms.Add(Activator.CreateInstance(obType))
                Dim obTypeMethod As MethodInfo = obType.GetMethod("Setup")
                If obTypeMethod IsNot Nothing Then
                    ' The setup string joins the two Setup values with that KPI row's four
                    ' settings.
                    obTypeMethod.Invoke(_KpiForms.Last, {dms.record("frmSetup").StringVal})
                End If
                Me.Controls.Add(_KpiForms.Last)
                _KpiForms.Last.Show()
            End If
        Next
    End Sub

End Class
