' Runs a job card print for one job number as soon as the form is shown, then closes itself. It
' fetches visual inspection data through a host program into a scratch record named "tmp", draws
' it onto the vehicle blueprint in pbCar and saves that picture as VisInspection.jpg in the temp
' documents folder. Only then is the job card printed. Afterwards the inspection image and three
' signature images are deleted from that folder.
Imports System.IO
Imports DorleVo.clsDmsData
Imports System.Windows
Imports DevExpress.XtraEditors
Imports System.Drawing
Imports Navigator.Core.Common.Helpers
Imports System.Drawing.Imaging

Public Class frmPrintJobCardTablet
    Private WithEvents _ctlClass As QualaVelGraphicsTablet
    Private _x As Integer
    Private _y As Integer
    Public VehicleType As String = "Car"
    Private _img As Image
    ''' <summary>
    ''' Blueprint used for cars; GetPrintingData swaps in the van blueprint for any other
    ''' VehicleType.
    ''' </summary>
    Public _BluePrint As String = "VehicleBluePrintTablet.png"
    Public Sub New(ByVal jobNo As String)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        _JobNo = jobNo
    End Sub

#Region " Windows Form Designer generated code "


    Private _JobNo As String = ""

#End Region

    ''' <summary>
    ''' Handles Shown rather than Load, so the whole sequence runs once the form is visible. The
    ''' steps must stay in this order: fill "tmp", draw and save the image, print, then delete the
    ''' images.
    ''' </summary>
    Private Sub frmPrintJobCardTablet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        dms.CreateRecordOnly("tmp")
        dms.set_data("tmp", 1, 0, 0, _JobNo)
        dms.set_data("tmp", 2, 0, 0, "0")
        ' Field 1 carries the job number and field 2 "0". The record returned by CallProg replaces
        ' "tmp", and GetPrintingData reads its fields 1 to 3.
        dms.set_record("tmp", dms.CallProg("WIN.WORKS.VISUAL.INSPECTION", dms.get_record("tmp")))
        GetPrintingData()
        Try
            JobCard.PrintJobCardTablet(_JobNo)
        Catch ex As Exception
            ' A print failure is only reported; RemoveImages and Close still run.
            DmsMsgbox("An error during the printing operation. Please contact Navigator's helpdesk." & vbCrLf & "Error Details: " & ex.Message, , "Error")
        End Try

        RemoveImages()
        Close()
    End Sub

    Private Sub GetPrintingData()
        Dim t(2) As String
        Dim WriteStr = "Enter SetUpGraphics"
        Dim _config = _BluePrint
        Try
            t.Initialize()
            dms.createrecord("JobInsList", "PARAMETERS", "JOB.INSPECTION.LIST", DorleVo.clsDmsData.ReadAction.Read)
            ' An empty first value means no list was read, so seven default labels are written
            ' into the record in memory as values 1 to 7.
            If dms.get_data("JobInsList", 1, 1, 0) = "" Then
                dms.set_data("JobInsList", 1, 1, 0, "Paintwork Scratched")
                dms.set_data("JobInsList", 1, 2, 0, "Bodywork Dented")
                dms.set_data("JobInsList", 1, 3, 0, "Plastic Broken")
                dms.set_data("JobInsList", 1, 4, 0, "Chipped Glass")
                dms.set_data("JobInsList", 1, 5, 0, "Cracked Glass")
                dms.set_data("JobInsList", 1, 6, 0, "Rust")
                dms.set_data("JobInsList", 1, 7, 0, "Missing Item")
            End If
            Dim i_values = dms.get_data("JobInsList", 1, 0, 0)
            i_values.Split(CChar(VM))

            ' The comparison is exact and case-sensitive, so "car" or "" also select the van
            ' blueprint.
            If VehicleType <> "Car" Then
                _config = "vanBlueprintTablet.png"
            End If

            _ctlClass = New QualaVelGraphicsTablet(pbCar, Me, _config)

            _img = pbCar.Image

            ' The three fields returned by CallProg are handed to DrawFromMemory as the graphics
            ' data.
            t(0) = dms.get_data("tmp", 1, 0, 0)
            t(1) = dms.get_data("tmp", 2, 0, 0)
            t(2) = dms.get_data("tmp", 3, 0, 0)

            _ctlClass.DrawFromMemory(t)
            WriteStr += AM & "Graphics Data: " & String.Join(AM, t)

            Dim ImagePath As String
            Dim filename = "VisInspection.jpg"
            ImagePath = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, filename)

            ' A failed delete is ignored. If the stale file then blocks Save, the outer handler
            ' reports it, and the job card is still printed without the image.
            Try
                If File.Exists(ImagePath) Then
                    File.Delete(ImagePath)
                End If
            Catch ex As Exception

            End Try

            pbCar.Image.Save(ImagePath, ImageFormat.Jpeg)
        Catch ex As Exception
            DmsMsgbox("The visual inspection image could not be prepared, so the job card will be printed without it." & vbCrLf & "Error Details: " & ex.Message, , "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Each file gets its own Try, so one failed delete does not stop the others, and missing files
    ''' are skipped.
    ''' </summary>
    Private Sub RemoveImages()
        Try
            If File.Exists(FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "SignFinal.jpg")) Then
                File.Delete(FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "SignFinal.jpg"))
            End If
        Catch
        End Try

        Try
            If File.Exists(FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "SignInspection.jpg")) Then
                File.Delete(FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "SignInspection.jpg"))
            End If
        Catch
        End Try

        Try
            If File.Exists(FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "SignLoan.jpg")) Then
                File.Delete(FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "SignLoan.jpg"))
            End If
        Catch
        End Try

        Try
            If File.Exists(FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "VisInspection.jpg")) Then
                File.Delete(FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "VisInspection.jpg"))
            End If
        Catch
        End Try
    End Sub

End Class
