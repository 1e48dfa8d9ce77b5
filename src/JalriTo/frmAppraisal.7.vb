' Fetches vehicle valuations for the appraisal open on this form and reacts when the vehicle type
' changes. GetCapValuation and GetGlassVal take the registration from appraisal field 12 and the
' mileage from field 24. Each puts them in a working record, calls a host program and copies the
' returned figures into the appraisal record, both as current values and as a dated copy. The
' vehicle-type handlers clear fields 25 and 28, write the appraisal and read it back before
' updating DmsModel.VehicleType. All of these methods share state through the dms records.
Imports DorleVo
Imports PrideRel
Imports TalvoTia
Imports System.IO
Imports System.Xml.Serialization

Imports DevExpress.XtraEditors
Imports DmsManufacturerInterfaces
Imports MinoZa
Imports System.Web.Services.Description
Imports Plugins.Master.Experian.Cap
Imports Plugins.Master.CAP_HPI.Vehicle_Valuation.Models
Imports Stimulsoft.Base.Drawing
Imports Plugins.Master
Imports System.Drawing.Drawing2D
Imports System.Xml.Serialization.XmlSerializer
Imports DorleVo.clsDmsData
Imports System.Linq
Imports System.Data.SqlClient
Imports System.Security.Cryptography.Pkcs
Imports System.Security.Cryptography
Imports Plugins.Master.Experian.Cap.Models
Imports Plugins.Master.CAP_HPI.Vehicle_Valuation.Models.Customs.OutputModels
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmAppraisal

    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Builds the service from HpiParam attribute 2 values 1 and 2. The caller passes mileage
    ''' first, but the service receives the registration first.
    ''' </summary>
    Public Async Function GetCapValuationFromExperian(mileage As String, regNo As String) As Task(Of Plugins.Master.CAP_HPI.Vehicle_Valuation.Models.CapVehicleValuationResult)
        Dim Service = New ExperianCapService(dms.data("HpiParam", 2, 1, 0), dms.data("HpiParam", 2, 2, 0))
        Return Await (Service.GetCapValuationAsync(regNo, mileage))

    End Function

    Public Async Function GetCapValuation() As Task

        Dim regNo As String
        Dim mileageValue As String
        'Need to read regno from appraisal field 12 and mileage from appraisal field 24
        regNo = Me.dms.data("Appraisal", 12, 0, 0).ToUpper.Trim
        mileageValue = Me.dms.data("Appraisal", 24, 0, 0)
        ' An empty mileage becomes "0", so CapTemp attribute 2 is never sent empty.
        If mileageValue = "" Then mileageValue = 0
        Me.Mileage = mileageValue
        dms.CreateRecordOnly("CapResult")
        dms.CreateRecordOnly("CapTemp")
        dms.data("CapTemp", 1, 0, 0) = regNo
        dms.data("CapTemp", 2, 0, 0) = Me.Mileage

        ' The valuation program only receives CapTemp. Its result comes from the separate IBS.Rcv
        ' call below, which must run after this one.
        Await Me.dms.CallProgAsync("WIN.VEHICLE.VALUATION", Me.dms.record("CapTemp"))

        ' The record returned by IBS.Rcv replaces CapResult entirely. Its attributes 1 to 4 are
        ' read below as Retail, Clean, Average and Below.
        Me.dms.record("CapResult") = Await Me.dms.CallProgAsync("IBS.Rcv", New PrideRel.DynamicArray)

        Dim Val As New Plugins.Master.CAP_HPI.Vehicle_Valuation.Models.CapVehicleValuationResult
        ' An empty attribute is taken as 0. For example, if attribute 3 is "" then Average is 0
        ' and field 89 value 2 receives 0.
        If Me.dms.data("CapResult", 1, 0, 0) = "" Then Val.Retail = 0 Else Val.Retail = Me.dms.data("CapResult", 1, 0, 0)
        If Me.dms.data("CapResult", 2, 0, 0) = "" Then Val.Clean = 0 Else Val.Clean = Me.dms.data("CapResult", 2, 0, 0)
        If Me.dms.data("CapResult", 3, 0, 0) = "" Then Val.Average = 0 Else Val.Average = Me.dms.data("CapResult", 3, 0, 0)
        If Me.dms.data("CapResult", 4, 0, 0) = "" Then Val.Below = 0 Else Val.Below = Me.dms.data("CapResult", 4, 0, 0)
        ' Field 89 values 1 to 3 hold the current Clean, Average and Below figures.
        Me.dms.data("Appraisal", 89, 1, 0) = Val.Clean
        Me.dms.data("Appraisal", 89, 2, 0) = Val.Average
        Me.dms.data("Appraisal", 89, 3, 0) = Val.Below
        ' Field 221 keeps a dated copy: today's date in dd/MM/yyyy in value 1, then the same three
        ' figures in values 2 to 4.
        Me.dms.dataDate("Appraisal", 221, 1, 0) = Date.Today.ToString("dd/MM/yyyy")
        Me.dms.data("Appraisal", 221, 2, 0) = Val.Clean
        Me.dms.data("Appraisal", 221, 3, 0) = Val.Average
        Me.dms.data("Appraisal", 221, 4, 0) = Val.Below


        ' Runs only after every appraisal field above has been written.
        Me.populateCapVal()

    End Function

    Public Async Function GetGlassVal() As Task
        Me.dms.CreateRecordOnly("tmpGlass")
        Me.dms.data("tmpGlass", 1, 0, 0) = Me.dms.data("Appraisal", 12, 0, 0).ToUpper.Trim
        Me.dms.data("tmpGlass", 2, 0, 0) = Me.dms.data("Appraisal", 24, 0, 0)
        Try
            ' The returned record replaces tmpGlass, so attributes 1 and 2 below are the valuation
            ' results, not the registration and mileage that were sent.
            Me.dms.record("tmpGlass") = Await Me.dms.CallProgAsync("WIN.GET.GLASS.VALUATION", Me.dms.record("tmpGlass"))
            Me.dms.data("Appraisal", 91, 1, 0) = Me.dms.data("tmpGlass", 1, 0, 0)
            Me.dms.data("Appraisal", 91, 2, 0) = Me.dms.data("tmpGlass", 2, 0, 0)
            ' Field 222 mirrors field 91 with a date in value 1. This date uses the current
            ' culture's short format rather than the fixed format used for field 221.
            Me.dms.dataDate("Appraisal", 222, 1, 0) = Now.ToShortDateString
            Me.dms.data("Appraisal", 222, 2, 0) = Me.dms.data("tmpGlass", 1, 0, 0)
            Me.dms.data("Appraisal", 222, 3, 0) = Me.dms.data("tmpGlass", 2, 0, 0)
        Catch ex As Exception
            ' Every failure in the call or the copying is rethrown with the original kept as the
            ' inner exception.
            Throw New InvalidOperationException("Failed to get glass values", ex)
        End Try
    End Function
    Private Async Sub QualaVelType1_DmsChanged()
        Try
            'Reset the shape and clear the annotation.
            dms.data("Appraisal", 25, 0, 0) = ""
            dms.data("Appraisal", 28, 0, 0) = ""
            ' The cleared fields are written before the read, so the reread appraisal carries the
            ' reset values.
            WriteAppraisalRecord()

            dms.CreateRecordOnly("tmp")

            Await ReadAppraisalRecord()

            DmsModel.VehicleType = dms.data("Appraisal", 10, 0, 0)



        Catch ex As Exception
            ' Because this is an Async Sub, no caller can catch its errors, so they are logged
            ' here with the method name.
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
        End Try

    End Sub


    Private Async Sub btnReset_Click(sender As Object, e As EventArgs)
        Try
            ' Nothing is changed unless the user answers Yes. On Yes the appraisal is reset,
            ' written and read back in that order.
            If DmsMsgbox("Reset Appraisal?", vbYesNo, "Reset?") = vbYes Then
                Me.ResetAppraisalRecord()
                Me.WriteAppraisalRecord()

                Await Me.ReadAppraisalRecord()

            End If

        Catch ex As Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
        End Try

    End Sub


    Private Async Sub QualaVelType_DmsChanged() Handles QualaVelType.DmsChanged
        ' The boat-name label and box are shown only when field 10 is "6".
        Try
            'Change the image of the vehicle to the appropriate blueprint for the vehicle type.
            If dms.data("Appraisal", 10, 0, 0) = "6" Then   'Boat
                lblBoatName.Visible = True
                dmsTxtBoatName.Visible = True
            Else
                lblBoatName.Visible = False
                dmsTxtBoatName.Visible = False
            End If

            'Reset the shape and clear the annotation.
            dms.data("Appraisal", 25, 0, 0) = ""
            dms.data("Appraisal", 28, 0, 0) = ""

            Me.WriteAppraisalRecord()

            Await Me.ReadAppraisalRecord()

            DmsModel.VehicleType = dms.data("Appraisal", 10, 0, 0)


        Catch ex As Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
        End Try
        ' The blueprint swap sits outside the Try, so it runs even when the write or read fails.
        Dim oldImage As Image = pbCar.Image
        ' Any non-zero type selects the van blueprint. For example, "6" gives vanBlueprint.png,
        ' while "" or "0" gives VehicleBlueprint.png.
        If Val(dms.data("Appraisal", 10, 0, 0)) <> 0 Then
            pbCar.Image = Image.FromFile(Path.GetDirectoryName(Application.ExecutablePath) & "\vanBlueprint.png")
            _ctlClass.ImageFileName = "vanBlueprint.png"
        Else
            pbCar.Image = Image.FromFile(Path.GetDirectoryName(Application.ExecutablePath) & "\VehicleBlueprint.png")
            _ctlClass.ImageFileName = "VehicleBlueprint.png"
        End If
        ' The previous image is disposed only after the new one is assigned, so the picture box
        ' never holds a disposed image.
        If oldImage IsNot Nothing Then oldImage.Dispose()

        ' The annotation list is emptied to match field 28, which was cleared above.
        lvwAnnotation.Items.Clear()

    End Sub

    Private Async Sub BtnCapValuation_Click(sender As Object, e As EventArgs) Handles BtnCapValuation.Click
        Try
            ' Any failure from the valuation is logged instead of reaching the user.
            Await GetCapValuation()
        Catch ex As Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
        End Try
    End Sub


End Class
